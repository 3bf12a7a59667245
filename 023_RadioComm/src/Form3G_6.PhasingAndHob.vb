#Region " Imports Statements "
Imports System.IO
#End Region

Partial Friend Class Form3G_6
    Inherits System.Windows.Forms.Form

#Region " Events "

    Private Sub RadioButtonTestCommand_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonTestCommand.CheckedChanged
        Try
            ' The handler does nothing until Form3G_6Ptr is set, so CheckedChanged events raised
            ' before then cannot switch modes.
            If Form3G_6Ptr Is Nothing Then Exit Sub

            ' CheckedChanged fires for both the button being cleared and the one being selected.
            ' Only the newly checked button acts, and only in the three USB modes.
            If RadioButtonTestCommand.Checked = True And (CommMode = CommModeType.GNPOUSB Or CommMode = CommModeType.PSTUSB Or CommMode = CommModeType.MLINKUSB) Then
                If CommMode = CommModeType.GNPOUSB Then
                    SetupUSBMode("USB")
                ElseIf CommMode = CommModeType.PSTUSB Then
                    SetupUSBMode("PSTUSB")
                ElseIf CommMode = CommModeType.MLINKUSB Then
                    SetupUSBMode("MLINKUSB")
                End If
            End If
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub RadioButtonATCommand_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonATCommand.CheckedChanged
        Try
            If Form3G_6Ptr Is Nothing Then Exit Sub

            If RadioButtonATCommand.Checked = True And (CommMode = CommModeType.GNPOUSB Or CommMode = CommModeType.PSTUSB Or CommMode = CommModeType.MLINKUSB) Then
                ' Result display is suppressed and the command timeout drops to 1 while RESTART
                ' and the mode switch run. Both settings are only put back after SetupUSBMode
                ' returns.
                DisableResultsDisplay = True
                AnsGeneral = CommP2KPtr.SetCmdTimeout(1)
                CommP2K("RESTART", AnsP2K)
                If CommMode = CommModeType.GNPOUSB Then
                    SetupUSBMode("USBMODEM")
                ElseIf CommMode = CommModeType.PSTUSB Then
                    SetupUSBMode("PSTUSBMODEM")
                ElseIf CommMode = CommModeType.MLINKUSB Then
                    SetupUSBMode("MLINKUSBMODEM")
                End If
                AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
                DisableResultsDisplay = False
            End If
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    'Verify the Phasing checksum with the value stored in the phasing item of the radio
    Private Sub cmdVerifyPhasingChecksum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVerifyPhasingChecksum.Click
        Try
            Dim PhasingStr As String
            Dim Checksum As Double
            Dim PhasingGroupInstance() As Double
            Dim PhasingChecksumStr As Double
            Dim BinChecksum As String
            Dim ReadLength As Integer
            Dim LengthPos As Integer
            Dim CompStr As String

            'Read Checksum from Radio
            ReadLength = 8
            ' Every reply in this check must be exactly this length. Any other length jumps to the
            ' error message, and the button colour is left unchanged.
            If CmdFormat = "P2K05" Then
                ReadLength = 6
            End If
            CommP2K("RDELEM", AnsP2K, "02F1000100030003", HexOut)
            If AnsP2K <> ReadLength Then GoTo ErrorHandler
            ' The second byte of the checksum reply decides where the payload starts in every
            ' W_PHASE reply. A value of 4 means it starts at character 3, and anything else means
            ' character 5.
            CompStr = Hex2Dec(Mid(HexOut, 3, 2))
            ' The stored checksum is everything from the fifth hex character to the end of the
            ' reply.
            PhasingChecksumStr = Hex2Dec(Mid(HexOut, 5))
            If CompStr = 4 Then
                LengthPos = 3
            Else
                LengthPos = 5
            End If

            'Read the radio information and do checksum calcs
            CommP2K("W_PHASE", AnsP2K, "000300000000", HexOut) : If AnsP2K <> ReadLength Then GoTo ErrorHandler
            PhasingStr = Mid(HexOut, LengthPos)
            CommP2K("W_PHASE", AnsP2K, "000E00000000", HexOut) : If AnsP2K <> ReadLength Then GoTo ErrorHandler
            PhasingStr = PhasingStr & Mid(HexOut, LengthPos)
            CommP2K("W_PHASE", AnsP2K, "001700000000", HexOut) : If AnsP2K <> ReadLength Then GoTo ErrorHandler
            PhasingStr = PhasingStr & Mid(HexOut, LengthPos)
            CommP2K("W_PHASE", AnsP2K, "001800000000", HexOut) : If AnsP2K <> ReadLength Then GoTo ErrorHandler
            PhasingStr = PhasingStr & Mid(HexOut, LengthPos)
            CommP2K("W_PHASE", AnsP2K, "001900000000", HexOut) : If AnsP2K <> ReadLength Then GoTo ErrorHandler
            PhasingStr = PhasingStr & Mid(HexOut, LengthPos)
            CommP2K("W_PHASE", AnsP2K, "001C00000000", HexOut) : If AnsP2K <> ReadLength Then GoTo ErrorHandler
            PhasingStr = PhasingStr & Mid(HexOut, LengthPos)
            CommP2K("W_PHASE", AnsP2K, "002500000000", HexOut) : If AnsP2K <> ReadLength Then GoTo ErrorHandler
            PhasingStr = PhasingStr & Mid(HexOut, LengthPos)
            CommP2K("W_PHASE", AnsP2K, "002700000000", HexOut) : If AnsP2K <> ReadLength Then GoTo ErrorHandler
            PhasingStr = PhasingStr & Mid(HexOut, LengthPos)
            CommP2K("W_PHASE", AnsP2K, "002800000000", HexOut) : If AnsP2K <> ReadLength Then GoTo ErrorHandler
            PhasingStr = PhasingStr & Mid(HexOut, LengthPos)
            CommP2K("W_PHASE", AnsP2K, "002E00000000", HexOut) : If AnsP2K <> ReadLength Then GoTo ErrorHandler
            PhasingStr = PhasingStr & Mid(HexOut, LengthPos)
            CommP2K("W_PHASE", AnsP2K, "002F00000000", HexOut) : If AnsP2K <> ReadLength Then GoTo ErrorHandler
            PhasingStr = PhasingStr & Mid(HexOut, LengthPos)
            CommP2K("W_PHASE", AnsP2K, "010100000000", HexOut) : If AnsP2K <> ReadLength Then GoTo ErrorHandler
            PhasingStr = PhasingStr & Mid(HexOut, LengthPos)
            CommP2K("W_PHASE", AnsP2K, "020000000000", HexOut) : If AnsP2K <> ReadLength Then GoTo ErrorHandler
            PhasingStr = PhasingStr & Mid(HexOut, LengthPos)
            CommP2K("W_PHASE", AnsP2K, "020100000000", HexOut) : If AnsP2K <> ReadLength Then GoTo ErrorHandler
            PhasingStr = PhasingStr & Mid(HexOut, LengthPos)
            CommP2K("W_PHASE", AnsP2K, "020200000000", HexOut) : If AnsP2K <> ReadLength Then GoTo ErrorHandler
            PhasingStr = PhasingStr & Mid(HexOut, LengthPos)
            CommP2K("W_PHASE", AnsP2K, "020400000000", HexOut) : If AnsP2K <> ReadLength Then GoTo ErrorHandler
            PhasingStr = PhasingStr & Mid(HexOut, LengthPos)
            CommP2K("W_PHASE", AnsP2K, "020500000000", HexOut) : If AnsP2K <> ReadLength Then GoTo ErrorHandler
            PhasingStr = PhasingStr & Mid(HexOut, LengthPos)
            CommP2K("W_PHASE", AnsP2K, "020600000000", HexOut) : If AnsP2K <> ReadLength Then GoTo ErrorHandler
            PhasingStr = PhasingStr & Mid(HexOut, LengthPos)
            CommP2K("W_PHASE", AnsP2K, "020700000000", HexOut) : If AnsP2K <> ReadLength Then GoTo ErrorHandler
            PhasingStr = PhasingStr & Mid(HexOut, LengthPos)
            ' PHASE replies always skip just the first byte, whatever LengthPos was set to.
            CommP2K("PHASE", AnsP2K, "005E48", HexOut) : If AnsP2K <> ReadLength Then GoTo ErrorHandler
            PhasingStr = PhasingStr & Mid(HexOut, 3)
            CommP2K("PHASE", AnsP2K, "005E50", HexOut) : If AnsP2K <> ReadLength Then GoTo ErrorHandler
            PhasingStr = PhasingStr & Mid(HexOut, 3)
            CommP2K("PHASE", AnsP2K, "005E58", HexOut) : If AnsP2K <> ReadLength Then GoTo ErrorHandler
            PhasingStr = PhasingStr & Mid(HexOut, 3)
            CommP2K("PHASE", AnsP2K, "005B48", HexOut) : If AnsP2K <> ReadLength Then GoTo ErrorHandler
            PhasingStr = PhasingStr & Mid(HexOut, 3)
            CommP2K("PHASE", AnsP2K, "005B50", HexOut) : If AnsP2K <> ReadLength Then GoTo ErrorHandler
            PhasingStr = PhasingStr & Mid(HexOut, 3)
            CommP2K("PHASE", AnsP2K, "005B58", HexOut) : If AnsP2K <> ReadLength Then GoTo ErrorHandler
            PhasingStr = PhasingStr & Mid(HexOut, 3)


            'Translate each element into a double array
            ReDim PhasingGroupInstance(Len(PhasingStr) / 2)
            For i = 1 To Len(PhasingStr) / 2
                PhasingGroupInstance(i) = Hex2Dec(Mid(PhasingStr, (i * 2) - 1, 2))
            Next i
            Checksum = sum(PhasingGroupInstance)
            BinChecksum = Dec2Bin(Checksum)
            ' Only the low 16 bits of the byte sum are kept, so this amounts to the sum modulo
            ' 65536. For example, a sum of 70000 (0x11170) becomes 0x1170, which is 4464.
            BinChecksum = Strings.Right(BinChecksum, 16)
            Checksum = Bin2Dec(BinChecksum)

            ' A match turns the button green and a mismatch turns it red. No message is shown
            ' either way.
            If PhasingChecksumStr = Checksum Then
                cmdVerifyPhasingChecksum.BackColor = ButtonColorGreen
            Else
                cmdVerifyPhasingChecksum.BackColor = ButtonColorRed
            End If
            Exit Sub

ErrorHandler:
            IntResponse = MsgBox("Error encountered during verifircation.  Please retry.", MsgBoxStyle.Critical, "Error")
            Exit Sub

        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub cmdTouchScreenSetPosition_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTouchScreenSetPosition.Click
        Try
            Dim PositionXHex As String
            Dim PositionYHex As String

            ' Val returns 0 for empty or non-numeric text, so a blank box sends a position of 0.
            PositionXHex = Dec2Hex(Val(txtTouchScreenPositionX.Text), 2)
            PositionYHex = Dec2Hex(Val(txtTouchScreenPositionY.Text), 2)

            ' The payload is "02", then the X value, then the Y value, each as the two-character
            ' result of Dec2Hex.
            HexIn = "02" & PositionXHex & PositionYHex
            CommP2K("TOUCH_SCREEN", AnsP2K, HexIn, HexOut)
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub cmdSaveRFToHOB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveRFToHOB.Click
        Try
            ' The result box and colour are reset before the command is sent, so a failed call
            ' never leaves an earlier result showing.
            txtSaveRFToHOBResults.Text = ""
            cmdSaveRFToHOB.BackColor = ButtonColorOrig
            CommP2K("HOB", AnsP2K, "00", HexOut)
            txtSaveRFToHOBResults.Text = HexOut
            ' Only a reply of exactly eight zeros counts as success. Any other reply, including an
            ' empty one, turns the button red.
            If HexOut = "00000000" Then
                cmdSaveRFToHOB.BackColor = ButtonColorGreen
            Else
                cmdSaveRFToHOB.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub cmdRestoreRFFromHOB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRestoreRFFromHOB.Click
        Try
            txtSaveHOBToRFResults.Text = ""
            cmdRestoreRFFromHOB.BackColor = ButtonColorOrig
            ' Subcommand 01 uses the same eight-zero success rule as 00.
            CommP2K("HOB", AnsP2K, "01", HexOut)
            txtSaveHOBToRFResults.Text = HexOut
            If HexOut = "00000000" Then
                cmdRestoreRFFromHOB.BackColor = ButtonColorGreen
            Else
                cmdRestoreRFFromHOB.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub cmdValidateBarker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdValidateBarker.Click
        Try
            txtValidateBarker.Text = ""
            cmdValidateBarker.BackColor = ButtonColorOrig
            CommP2K("HOB", AnsP2K, "02", HexOut)
            txtValidateBarker.Text = HexOut
            ' This check passes on four zeros, not eight.
            If HexOut = "0000" Then
                cmdValidateBarker.BackColor = ButtonColorGreen
            Else
                cmdValidateBarker.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub cmdHOBState_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHOBState.Click
        Try
            txtHOBState.Text = ""
            ' The state reply is shown as it comes back, with no pass or fail colour.
            CommP2K("HOB", AnsP2K, "03", HexOut)
            txtHOBState.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub cmdVerifyHOBRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVerifyHOBRestore.Click
        Try
            txtVerifyHOBRestore.Text = ""
            cmdVerifyHOBRestore.BackColor = ButtonColorOrig
            CommP2K("HOB", AnsP2K, "04", HexOut)
            txtVerifyHOBRestore.Text = HexOut
            If HexOut = "0000" Then
                cmdVerifyHOBRestore.BackColor = ButtonColorGreen
            Else
                cmdVerifyHOBRestore.BackColor = ButtonColorRed
            End If
        Catch ex As Exception
            ErrorHandler(ex)
        End Try
    End Sub

    Private Sub ButtonRetrieveHOBList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRetrieveHOBList.Click

        Try
            Dim SeemNum As Integer
            Dim NumItemsInList As Integer
            Dim i As Integer

            ButtonRetrieveHOBList.BackColor = ButtonColorOrig
            CommP2K("HOB", AnsP2K, "05", HexOut)
            ' A list reply is accepted only if its length is 8 or 6 and it is not empty.
            If (AnsP2K <> TCStatusP2K.TCSuccess_DataP2K And AnsP2K <> TCStatusP2K.TCSuccess_NoDataP2K) Or HexOut = "" Then
                ButtonRetrieveHOBList.BackColor = ButtonColorRed
                Exit Sub
            End If

            'If success write the list to a file.
            ButtonRetrieveHOBList.BackColor = ButtonColorGreen
            ' The first four hex characters give the item count and are read without ByteSwap.
            ' Each item after that takes four characters and does go through ByteSwap.
            NumItemsInList = Hex2Dec(Mid(HexOut, 1, 4))
            HexOut = Mid(HexOut, 5)

            'Save to the file
            Try
                ' OpenMode.Output replaces any existing HOBList.nvm. File number 1 must stay free
                ' until FileClose below.
                FileOpen(1, RCAppPath & "\HOBList.nvm", OpenMode.Output)
            Catch
                IntResponse = MsgBox("Error while attempting to save data: " & Err.Description, MsgBoxStyle.Critical, "Error")
                Exit Sub
            End Try
            PrintStatus("NEW")
            PrintStatus("HOB Items List:")
            ' Each pass consumes four characters, so the item count has to match the data that
            ' follows it.
            For i = 1 To NumItemsInList
                SeemNum = Hex2Dec(ByteSwap(Mid(HexOut, 1, 4)))
                PrintStatus(SeemNum)
                HexOut = Mid(HexOut, 5)
                ' Each line is the trimmed name, then the number, then the fixed fields 0 and 128,
                ' with a trailing comma.
                PrintLine(1, Trim(Find_Seem_Name(SeemNum)) & "," & SeemNum & ",0,128,")
            Next i
            FileClose(1)
            MsgBox("The HOB list has been placed in the test command results window above.  A .nvm file was created by defaut as well called HOBList.nvm and is in the RadioComm application path.  You can use the NV/SEEM form to read the contents of the radios NV from these locations if desired.", MsgBoxStyle.Information, "HOB List Retrieval")
        Catch ex As Exception
            ErrorHandler(ex)
        End Try

    End Sub

#End Region

End Class
