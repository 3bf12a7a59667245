Partial Class FormCamera
    Inherits System.Windows.Forms.Form

    Private Sub cmdCameraTakePicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCameraTakePicture.Click

        Dim AsciiData As String = ""
        Dim Pointer As Integer
        Dim ImageCodeStart As Integer = 8
        Dim CameraResolution As Short
        Dim fbin As System.IO.FileInfo
        Dim fileSize As Long
        Dim stream As System.IO.FileStream
        Dim ActualPic() As Byte
        Dim i As Integer
        Dim PictureString As String
        Dim Temp As String = ""
        Dim hold As String
        Dim strReader As System.IO.StreamReader
        Dim intLen As Integer
        Dim CompleteData As Boolean = False
        Dim ErrorString As String
        Dim StorageTop As Integer
        Dim Resolution As String
        Resolution = ""
        Dim Resolution_Temp As String
        Resolution_Temp = ""
        Dim p As Double
        Dim ViewFinderTime As Single

        Dim z As Integer = 0
        Dim Unicode As Boolean = False


        'Release the previous image so its file can be overwritten.
        If CameraPicture.Image IsNot Nothing Then
            CameraPicture.Image.Dispose()
        End If
        ' Clearing the reference keeps the PictureBox from painting a disposed image while the
        ' download runs. It also stays empty if the run fails.
        CameraPicture.Image = Nothing

        ' Unicode selects the Unicode path encoding and the Unicode open and delete formats below.
        If MA = MAType.i3GSM Then
            Unicode = True
        End If

        'Check if a corrdinating resolution is selected.
        If comboCameraResolution.SelectedIndex = -1 Then
            IntResponse = MsgBox("Select a resolution to use and try again.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
            Exit Sub
        End If

        ' DisableResultsDisplay is set only for this run, and both exits set it back to False.
        If chkDisableResults.Checked = True Then
            DisableResultsDisplay = True
        Else
            DisableResultsDisplay = False
        End If

        If chkUseDefaultLocation.Checked = True Then
            CompleteData = True
        Else
            CompleteData = False
        End If

        ' Resolution_Temp prefixes every FSAC command. BP gives 0000, AP gives 0001, and neither
        ' leaves it empty.
        If checkBP.Checked = True Then
            Resolution_Temp = "0000"
        ElseIf checkAP.Checked = True Then
            Resolution_Temp = "0001"
        End If

        lblStatus.Text = ""
        lblStatus.Visible = True

        'Set the counter for Use Default Location to 0.
        CameraResolution = 0

        'Save current command timeout setting and then set command timeout to 30 seconds.
        ViewFinderTime = CmdTimeout
        CmdTimeout = 30

        AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)


        'Establish command byte length based on cmd format.
        If CmdFormat = "P2K05" Then
            ' ImageCodeStart is the AnsP2K value every TST_CAMERA command, FSAC read and dump must
            ' return: 8 for P2K, 6 for P2K05.
            ImageCodeStart = 6
        End If

        'Ask the user to position camera to take the picture and proceed when ready.
        IntResponse = MsgBox("Position Camera in desired location to take picture." + "  " + "Press 'OK' when ready to proceed." + "  " + "Note:  This procedure will take a little bit of time to complete.  Triggering the picture and transfering the file from the phone is time consuming.  Please be patient and do not move the phone until the picture appears in the window.", MsgBoxStyle.Information, "Prepare to take Picture")

        If Not Unicode Then
            'File name to save as Hex
            PictureString = Ascii2Hex(txtPathFile.Text)
        Else
            'File name to save as Hex
            PictureString = Ascii2UnicodeHex(txtPathFile.Text)
        End If

        'Add a null for text string ending.
        PictureString = PictureString + "00" ' Null to terminate.  Not necessary, but good form.

        Resolution = "0003"

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor  'Change cursor to wait cursor.
        SaveToFile.Enabled = False
        lblStatus.Text = "Starting viewfinder..."
        System.Windows.Forms.Application.DoEvents()

        ' The index picks a two-digit code appended to the camera code, so the order of the
        ' combo's items in the designer must stay in step with these cases. Example: External with
        ' QVGA gives 0001 + 01 = 000101. Indexes 13 and 14 send a fixed string and ignore the
        ' camera choice.
        Select Case comboCameraResolution.SelectedIndex
            Case 0 'VGA
                Temp = Resolution + "00"
            Case 1 'QVGA
                Temp = Resolution + "01"
            Case 2 'SQVGA
                Temp = Resolution + "02"
            Case 3 'QQVGA
                Temp = Resolution + "03"
            Case 4 'QQQVGA
                Temp = Resolution + "04"
            Case 5 'CIF
                Temp = Resolution + "05"
            Case 6 'QCIF
                Temp = Resolution + "06"
            Case 7 'QQCIF
                Temp = Resolution + "07"
            Case 8 '1280x960 or 4VGA
                Temp = Resolution + "08"
            Case 9 '1280x1024 or SXGA
                Temp = Resolution + "09"
            Case 10 '128x96 or SQCIF
                Temp = Resolution + "0A"
            Case 11 'UXGA
                Temp = Resolution + "0B"
            Case 12 '2048x1536
                Temp = Resolution + "0C"
            Case 13 'Enhanced Viewfinder Minimum Resolution
                Temp = "0A0000000000000000000000"
            Case 14 'Enhanced Viewfinder Maximum Resolution
                Temp = "0A00010000FFFFFFFFFFFFFFFF"
        End Select

        'Command to Start Viewfinder.
        CommP2K("TST_CAMERA", AnsP2K, Temp, HexOut)

        'Check to see if the camera started.
        If Not (Mid(HexOut, 1, 2) = "00") Or Not (AnsP2K = ImageCodeStart) Then
            ErrorString = "TST_CAMERA command to Start Viewfinder failed."
            GoTo ERRHandler
        End If

        'Wait Specified Time.

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor  'Change cursor to wait cursor.
        lblStatus.Text = "Wait time after starting viewfinder..."
        System.Windows.Forms.Application.DoEvents()
        ' Val gives 0 for text that does not start with a number, so a blank or bad entry means no
        ' wait.
        Wait_Monitor(Val(txtViewfinderTime.Text))

        'Take picture.
        lblStatus.Text = "Taking picture..."
        System.Windows.Forms.Application.DoEvents()

        ' In default-location mode no file name is sent. 0101 goes alone and the path is fetched
        ' afterwards with command 30.
        If CompleteData Then
            CommP2K("TST_CAMERA", AnsP2K, "0101", HexOut)
        Else
            CommP2K("TST_CAMERA", AnsP2K, "0100" + PictureString, HexOut)
        End If

        'Check to see the photo was taken.
        If Not (HexOut = "00") Or Not (AnsP2K = ImageCodeStart) Then
            ErrorString = "TST_CAMERA command to Take Picture failed."
            GoTo ERRHandler
        End If

        'Wait Specified Time.

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor  'Change cursor to wait cursor.
        lblStatus.Text = "Wait time after taking picture..."
        System.Windows.Forms.Application.DoEvents()
        Wait_Monitor(Val(txtStoreTime.Text))

        If CompleteData Then
            CommP2K("TST_CAMERA", AnsP2K, "30", HexOut)
            If Not (Mid(HexOut, 1, 2) = "00") Then
                ErrorString = "TST_CAMERA command to Get Default path and filename failed."
                GoTo ERRHandler
            Else
                ' Mid from 3 drops the two-character status byte. The rest replaces PictureString,
                ' so the open, read and delete below use the path the phone reported instead of
                ' txtPathFile.
                PictureString = Mid(HexOut, 3)
            End If
        End If

        If (chkFSACDump.Checked = False) Then 'Use normal FSAC commands to get data.

            'Open the file for reading.
            lblStatus.Text = "Downloading file via normal FSAC command..."
            System.Windows.Forms.Application.DoEvents()

            If Not Unicode Then
                CommP2K("FSAC", AnsP2K, "" + Resolution_Temp + "000000000000" + PictureString, HexOut)
                ' An open counts as done when AnsP2K is 6 with any reply, or 8 with a reply of
                ' exactly 00. Unlike the read, this test does not use ImageCodeStart, so it passes
                ' under either command format.
                If (AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K) Or (AnsP2K = TCStatusP2K.TCSuccess_DataP2K And HexOut = "00") Then
                Else
                    ErrorString = "FSAC Open File command failed."
                    GoTo ERRHandler
                End If
            Else
                ' The Unicode open always uses the fixed 0001 prefix and ignores the AP/BP choice
                ' in Resolution_Temp. The path gets an extra 0000 after the 00 already appended.
                CommP2K("FSAC", AnsP2K, "0001" + "0012" + "0007" + "0707" + PictureString + "0000", HexOut)
                If (AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K) Or (AnsP2K = TCStatusP2K.TCSuccess_DataP2K And HexOut = "00") Then
                Else
                    ErrorString = "FSAC Open File command failed."
                    GoTo ERRHandler
                End If
            End If

            AsciiData = ""
            Do
                'Read the file.
                CommP2K("FSAC", AnsP2K, "" + Resolution_Temp + "000100000400", HexOut)
                If (AnsP2K = ImageCodeStart) Then
                Else
                    ErrorString = "FSAC read command failed."
                    GoTo ERRHandler
                End If

                'Since file might be big, read it until 08 is received for EOF.
                If (HexOut = "08") Then 'EOF received
                    Exit Do
                ElseIf (HexOut = "") Then 'For some reason, no data and no EOF was sent.  Abort operation.
                    ErrorString = "FSAC read command is no longer returning data and is also not sending the EOF notice."
                    GoTo ERRHandler
                Else
                    System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor  'Change cursor to wait cursor.
                    ' With the default location in ASCII mode, the first two hex characters of
                    ' every reply are dropped. In all other cases the whole reply is kept, and
                    ' cmdDownloadOnly always keeps the whole reply.
                    If chkUseDefaultLocation.Checked And Not Unicode Then
                        AsciiData = AsciiData + Mid(HexOut, 3)
                    Else
                        AsciiData = AsciiData + HexOut
                    End If
                End If
            Loop

            CommP2K("FSAC", AnsP2K, "" + Resolution_Temp + "0004", HexOut) 'Close file.
            If (AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K) Or (AnsP2K = TCStatusP2K.TCSuccess_DataP2K And HexOut = "00") Then
            Else
                ErrorString = "FSAC command to Close File failed."
                GoTo ERRHandler
            End If

        ElseIf chkFSACDump.Checked Then 'Use FSAC Dump File command to get data.

            lblStatus.Text = "Downloading file via FSAC dump file command..."
            System.Windows.Forms.Application.DoEvents()

            'Set command timeout to 2 seconds.
            AsciiData = ""
            CmdTimeout = 2
            AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)

            ' Poll_After_Command is raised before the dump command and cleared only on the success
            ' branch. The loop below parses PollingHexData, not HexOut.
            Poll_After_Command = True
            CommP2K("FSAC", AnsP2K, "" + Resolution_Temp + "000C" + "00000400" + PictureString, HexOut)
            If Not (AnsP2K = ImageCodeStart) Or Not (Mid(HexOut, 1, 2) = "00") Then
                ErrorString = "FSAC Dump File command failed."
                GoTo ERRHandler
            Else
                Poll_After_Command = False
                ' StorageTop is the block count, taken from 8 hex characters starting at position
                ' 17 of the reply. The loop reads exactly that many blocks, and none if it is 0.
                StorageTop = Hex2Dec(Mid(HexOut, 17, 8))
                For i = 1 To StorageTop
                    Temp = Dec2Hex(i, 1)
                    ' Each block is found by its header followed by the block number from Dec2Hex.
                    ' Its data starts 15 characters after the header start, and a full block is
                    ' 2048 hex characters, which is 1024 bytes.
                    Pointer = InStr(1, PollingHexData, "04A0402000000" + Temp, CompareMethod.Binary) 'look for invalid FSAC dump
                    If Pointer = 0 Then  'there is no data before EOF, look for EOF
                        ' The final frame's byte count is read from positions 21 to 24 of
                        ' PollingHexData itself, not relative to Pointer. This relies on earlier
                        ' blocks having been cut off the front. The count is doubled because two
                        ' hex characters make one byte.
                        Pointer = InStr(1, PollingHexData, "04A", CompareMethod.Binary)
                        'Make a temporary string and remove non-data stuff from PollingHexData for temp string.
                        AsciiData = AsciiData + Mid(PollingHexData, Pointer + 15, Hex2Dec(Mid(PollingHexData, 21, 4)) * 2)
                    Else 'read 2048 bytes of data
                        'Make a temporary string and remove non-data stuff from PollingHexData for temp string.
                        AsciiData = AsciiData + Mid(PollingHexData, Pointer + 15, 2048)
                    End If
                    'Reform the PollingHexData variable.
                    If i < StorageTop Then
                        ' 2067 is 15 header characters plus 2048 data characters plus 4 more, so
                        ' the next search starts past this block.
                        PollingHexData = Mid(PollingHexData, Pointer + 2067)
                    Else
                        PollingHexData = ""
                    End If
                Next i
            End If

        End If

        ' With the default location, this deletes the path the phone reported, not the one in
        ' txtPathFile.
        If chkDeletePicture.Checked = True Then 'Delete the file
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor  'Change cursor to wait cursor.
            lblStatus.Text = "Deleting file in phone..."
            System.Windows.Forms.Application.DoEvents()
            If Not Unicode Then
                CommP2K("FSAC", AnsP2K, "" + Resolution_Temp + "0005" + PictureString, HexOut) 'Delete file.
            Else
                ' Like the Unicode open, the Unicode delete adds 0000 after the path, and it sends
                ' 0013 where the ASCII form sends 0005.
                CommP2K("FSAC", AnsP2K, "" + Resolution_Temp + "0013" + PictureString + "0000", HexOut) 'Delete file.
            End If
            If (AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K) Or (AnsP2K = TCStatusP2K.TCSuccess_DataP2K And HexOut = "00") Then
            Else
                ErrorString = "FSAC command to Delete File failed."
                GoTo ERRHandler
            End If
        End If

        'Stop the Viewfinder.

        lblStatus.Text = "Stopping viewfinder..."
        System.Windows.Forms.Application.DoEvents()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        'Command to Stop Viewfinder.
        Select Case comboCameraResolution.SelectedIndex

            Case 13 'Enhanced Viewfinder Minimum Resolution
                Temp = "0A000000000000000000000000"
            Case 14 'Enhanced Viewfinder Maximum Resolution
                Temp = "0A000000000000000000000000"
            Case Else
                Temp = "000000"
        End Select

        CommP2K("TST_CAMERA", AnsP2K, Temp, HexOut)

        'Check to see if the camera stopped.
        If Not (HexOut = "00") Or Not (AnsP2K = ImageCodeStart) Then
            ErrorString = "TST_CAMERA command to Stop Viewfinder failed."
            GoTo ERRHandler
        End If

        'Picture was taken.  Bring it to the screen.
        'Change cursor to wait cursor.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' temp.txt is overwritten on every run, and cmdDownloadOnly later reads and overwrites it.
        ' File number 1 is fixed.
        Try
            FileOpen(1, RCAppPath + "\temp.txt", OpenMode.Output)
        Catch
            ErrorString = "Error while attempting to open temporary output file on hard drive."
            GoTo ERRHandler
        End Try

        'Write the data to the file.
        PrintLine(1, AsciiData)
        FileClose(1)

        fbin = New System.IO.FileInfo(RCAppPath + "\temp.txt")

        strReader = New System.IO.StreamReader(RCAppPath + "\temp.txt")

        ' fileSize is half of temp.txt's length, and that length includes the line break PrintLine
        ' added. Example: 2000 hex characters give a 2002-byte file, fileSize 1001 and an array of
        ' 1002 bytes. Only 1000 of them are decoded, and the write loop below writes all 1002.
        fileSize = fbin.Length / 2 ' We have read two chracters at a time, so half the length.

        ReDim ActualPic(fileSize)

        Do

            hold = strReader.ReadLine

            ' Len(Nothing) is 0, so the pass after the last line adds nothing before the loop
            ' ends.
            intLen = Len(hold) / 2

            For p = 1 To intLen ' Use two characters at a time for one byte.
                ActualPic(z) = Hex2Dec(Mid(hold, 2 * p - 1, 2))
                z = z + 1
            Next p

        Loop Until hold Is Nothing

        strReader.Close()

        ' FileMode.Create truncates an existing temp.jpg. This only succeeds because the previous
        ' image was disposed at the start of the handler.
        stream = New System.IO.FileStream(RCAppPath + "\temp.jpg", System.IO.FileMode.Create)

        Dim binWriter As New System.IO.BinaryWriter(stream)
        For i = 0 To fileSize
            binWriter.Write(ActualPic(i))
        Next i
        binWriter.Close() 'Close binary writer (does not need to be disposed, just closed to save time)
        stream.Close() 'Dispose of the stream. NOTE this closes the stream too.

        'Bring file to screen.
        lblStatus.Text = "Loading image to screen..."
        System.Windows.Forms.Application.DoEvents()

        Try
            ' Image.FromFile keeps temp.jpg open until the image is disposed. That is why the
            ' previous image must be disposed before temp.jpg is recreated.
            CameraPicture.Image = System.Drawing.Image.FromFile(IO.Path.Combine(RCAppPath, "temp.jpg"))
        Catch
            ErrorString = "Error while attempting to load picture from file on hard drive."
            GoTo ERRHandler
        End Try

        SaveToFile.Enabled = True

        'Restore command timeout.
        If ViewFinderTime < 10 Then
            AnsGeneral = CommP2KPtr.SetCmdTimeout(ViewFinderTime)
        End If

        'Change cursor to regular pointer cursor.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

        lblStatus.Visible = False
        DisableResultsDisplay = False

        Exit Sub

' The error path sends no stop command and does not delete the file on the phone. The picture box
' stays empty and SaveToFile stays disabled.
ERRHandler:
        IntResponse = MsgBox(ErrorString, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        'Restore command timeout.
        AnsGeneral = CommP2KPtr.SetCmdTimeout(ViewFinderTime)

        lblStatus.Visible = False
        DisableResultsDisplay = False

        Exit Sub

    End Sub
    Private Sub cmdDownloadOnly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDownloadOnly.Click
        'This procedure downloads the file taken via cmdCameraTakePicture_Click() another time.
        ' This saves the phone's energy resources since it doesn't have to take the picture again.

        Dim AsciiData As String = ""
        Dim Pointer As Integer
        Dim ImageCodeStart As Integer = 8
        Dim fbin As System.IO.FileInfo
        Dim fileSize As Long
        Dim stream As System.IO.FileStream
        Dim ActualPic() As Byte
        Dim i As Integer
        Dim PictureString As String
        Dim Resolution_Temp As String = ""
        Dim Temp As String
        Dim hold As String
        Dim strReader As System.IO.StreamReader
        Dim intLen As Integer
        Dim ErrorString As String
        Dim StorageTop As Integer
        Dim p As Double
        Dim ViewFinderTime As Single

        ' The StreamReader throws if temp.txt does not exist, and nothing here catches it, so a
        ' previous run must have created it. The size read here is replaced after the download.
        fbin = New System.IO.FileInfo(RCAppPath + "\temp.txt")
        strReader = New System.IO.StreamReader(RCAppPath + "\temp.txt")

        fileSize = fbin.Length
        strReader.Close()

        Dim z As Integer = 0
        If CmdFormat = "P2K05" Then
            ImageCodeStart = 6
        End If

        If chkDisableResults.Checked = True Then
            DisableResultsDisplay = True
        Else
            DisableResultsDisplay = False
        End If

        If checkBP.Checked = True Then
            Resolution_Temp = "0000"
        ElseIf checkAP.Checked = True Then
            Resolution_Temp = "0001"
        End If

        lblStatus.Text = ""
        lblStatus.Visible = True

        'Save current command timeout setting and then set command timeout to 30 seconds.
        ViewFinderTime = CmdTimeout
        CmdTimeout = 30
        AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)


        'Get rid of previous image.
        If CameraPicture.Image IsNot Nothing Then
            CameraPicture.Image.Dispose()
        End If
        CameraPicture.Image = Nothing 'We need to get rid of the first image if one exists before loading a new one.

        'File name to save as Hex
        PictureString = Ascii2Hex(txtPathFile.Text)

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor  'Change cursor to wait cursor.
        SaveToFile.Enabled = False

        If (chkFSACDump.Checked = False) Then 'Use normal FSAC commands to get data.

            'Open the file for reading.
            lblStatus.Text = "Downloading file via normal FSAC command..."
            System.Windows.Forms.Application.DoEvents()

            CommP2K("FSAC", AnsP2K, "" + Resolution_Temp + "000000000000" + PictureString, HexOut)
            If (AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K) Or (AnsP2K = TCStatusP2K.TCSuccess_DataP2K And HexOut = "00") Then
            Else
                ErrorString = "FSAC Open File command failed."
                GoTo ERRHandler
            End If

            AsciiData = ""
            Do
                'Read the file.
                CommP2K("FSAC", AnsP2K, "" + Resolution_Temp + "000100000400", HexOut)
                If (AnsP2K = ImageCodeStart) Then
                Else
                    ErrorString = "FSAC read command failed."
                    GoTo ERRHandler
                End If

                'Since file might be big, read it until 08 is received for EOF.
                If (HexOut = "08") Then 'EOF received
                    Exit Do
                ElseIf (HexOut = "") Then 'For some reason, no data and no EOF was sent.  Abort operation.
                    ErrorString = "FSAC read command is no longer returning data and is also not sending the EOF notice."
                    GoTo ERRHandler
                Else
                    System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor  'Change cursor to wait cursor.
                    ' Here the whole reply is always kept.
                    AsciiData = AsciiData + HexOut
                End If
            Loop
            CommP2K("FSAC", AnsP2K, "" + Resolution_Temp + "0004", HexOut) 'Close file.
            If (AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K) Or (AnsP2K = TCStatusP2K.TCSuccess_DataP2K And HexOut = "00") Then
            Else
                ErrorString = "FSAC command to Close File failed."
                GoTo ERRHandler
            End If
        ElseIf chkFSACDump.Checked Then 'Use FSAC Dump File command to get data.

            lblStatus.Text = "Downloading file via FSAC dump file command..."
            System.Windows.Forms.Application.DoEvents()

            'Set command timeout to 2 seconds.
            AsciiData = ""
            CmdTimeout = 2
            AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)

            Poll_After_Command = True
            CommP2K("FSAC", AnsP2K, "" + Resolution_Temp + "000C" + "00000400" + PictureString, HexOut)
            If Not (AnsP2K = ImageCodeStart) Or Not (Mid(HexOut, 1, 2) = "00") Then
                ErrorString = "FSAC Dump File command failed."
                GoTo ERRHandler
            Else
                Poll_After_Command = False
                StorageTop = Hex2Dec(Mid(HexOut, 17, 8))
                For i = 1 To StorageTop
                    Temp = Dec2Hex(i, 1)
                    Pointer = InStr(1, PollingHexData, "04A0402000000" + Temp, CompareMethod.Binary) 'look for invalid FSAC dump
                    If Pointer = 0 Then  'there is no data before EOF, look for EOF
                        Pointer = InStr(1, PollingHexData, "04A", CompareMethod.Binary)
                        'Make a temporary string and remove non-data stuff from PollingHexData for temp string.
                        AsciiData = AsciiData + Mid(PollingHexData, Pointer + 15, Hex2Dec(Mid(PollingHexData, 21, 4)) * 2)
                    Else 'read 2048 bytes of data
                        'Make a temporary string and remove non-data stuff from PollingHexData for temp string.
                        AsciiData = AsciiData + Mid(PollingHexData, Pointer + 15, 2048)
                    End If
                    'Reform the PollingHexData variable.
                    If i < StorageTop Then
                        PollingHexData = Mid(PollingHexData, Pointer + 2067)
                    Else
                        PollingHexData = ""
                    End If
                Next i
            End If

        End If

        If chkDeletePicture.Checked = True Then 'Delete the file
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor  'Change cursor to wait cursor.
            lblStatus.Text = "Deleting file in phone..."
            System.Windows.Forms.Application.DoEvents()
            ' Delete always uses the ASCII form.
            CommP2K("FSAC", AnsP2K, "" + Resolution_Temp + "0005" + PictureString, HexOut) 'Delete file.
            If (AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K) Or (AnsP2K = TCStatusP2K.TCSuccess_DataP2K And HexOut = "00") Then
            Else
                ErrorString = "FSAC command to Delete File failed."
                GoTo ERRHandler
            End If
        End If


        'Picture was downloaded.  Bring it to the screen.

        Try
            FileOpen(1, RCAppPath + "\temp.txt", OpenMode.Output)
        Catch
            ErrorString = "Error while attempting to open temporary output file on hard drive."
            GoTo ERRHandler
        End Try

        'Write the data to the file.
        PrintLine(1, AsciiData)
        FileClose(1)

        fbin = New System.IO.FileInfo(RCAppPath + "\temp.txt")

        strReader = New System.IO.StreamReader(RCAppPath + "\temp.txt")

        ' As in the take-picture handler, the length includes PrintLine's line break, so the array
        ' gets one extra slot.
        fileSize = fbin.Length / 2 ' We have read two chracters at a time, so half the length.

        ' Use this for the array size because it gives you the size in bytes.
        ReDim ActualPic(fileSize)

        Do

            hold = strReader.ReadLine

            intLen = Len(hold) / 2

            For p = 1 To intLen ' Use two characters at a time for one byte.
                ActualPic(z) = Hex2Dec(Mid(hold, 2 * p - 1, 2))
                z = z + 1

            Next p

        Loop Until hold Is Nothing

        strReader.Close()

        stream = New System.IO.FileStream(RCAppPath + "\temp.jpg", System.IO.FileMode.Create)

        Dim binWriter As New System.IO.BinaryWriter(stream)
        For i = 0 To fileSize
            binWriter.Write(ActualPic(i))
        Next i
        binWriter.Close() 'Close binary writer (does not need to be disposed, just closed to save time)
        stream.Close()    'Dispose of the stream. NOTE this closes the stream too.

        'Bring file to screen.
        lblStatus.Text = "Loading image to screen..."
        System.Windows.Forms.Application.DoEvents()

        Try
            ' FromFile keeps temp.jpg open until this image is disposed at the next run.
            CameraPicture.Image = System.Drawing.Image.FromFile(IO.Path.Combine(RCAppPath, "temp.jpg"))
        Catch
            ErrorString = "Error while attempting to load picture from file on hard drive."
            GoTo ERRHandler
        End Try

        SaveToFile.Enabled = True

        'Restore command timeout.
        If ViewFinderTime < 10 Then
            AnsGeneral = CommP2KPtr.SetCmdTimeout(ViewFinderTime)
        End If

        'Change cursor to regular pointer cursor.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

        lblStatus.Visible = False
        DisableResultsDisplay = False

        Exit Sub

ERRHandler:
        IntResponse = MsgBox(ErrorString, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        'Restore command timeout.
        AnsGeneral = CommP2KPtr.SetCmdTimeout(ViewFinderTime)

        lblStatus.Visible = False
        DisableResultsDisplay = False

        Exit Sub
    End Sub
End Class
