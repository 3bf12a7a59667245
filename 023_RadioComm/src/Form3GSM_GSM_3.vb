Partial Class Form3GSM_GSM_3
    Inherits System.Windows.Forms.Form

    Private Sub ButtonVERIFY_EFUSEReady2Ship_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonVERIFY_EFUSEReady2Ship.Click
        Try
            ButtonVERIFY_EFUSEPartSecure.BackColor = ButtonColorOrig
            ButtonVERIFY_EFUSEReady2Ship.BackColor = ButtonColorOrig
            Call CommP2K("VERIFY_EFUSE", AnsP2K, "01", HexOut, True)
            If HexOut = "01" Then
                ButtonVERIFY_EFUSEReady2Ship.BackColor = ButtonColorGreen
            Else
                ButtonVERIFY_EFUSEReady2Ship.BackColor = ButtonColorRed
            End If

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub ButtonETM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonETM.Click
        Try

            CommP2K("ETM", AnsP2K, Me.TextBoxETMInput.Text, HexOut, True)
            Me.TextBoxETMOutput.Text = HexOut

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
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
            If (AnsP2K <> 8 And AnsP2K <> 6) Or HexOut = "" Then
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
    Private Sub ButtonSTACK_DEBUG_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonSTACK_DEBUG.Click
        Try
            CommP2K("STACK_DEBUG", AnsP2K, TextBoxSTACK_DEBUGInput.Text, HexOut, True)
            TextBoxSTACK_DEBUGOutput.Text = HexOut
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
