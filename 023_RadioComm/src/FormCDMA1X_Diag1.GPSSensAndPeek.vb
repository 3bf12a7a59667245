' Runs a GPS sensitivity test and a memory peek against a radio over its diagnostic link. The
' sensitivity handler enters diagnostic mode, reads an ESN, enables logging and stops the capture
' buffer from clearing, then places a call. It repeats three GPS session commands once per
' requested loop, ends the call, and splits the captured hex buffer into frames. The frames are
' written to three log files, and the share of loops that produced a matching position frame gives
' PASS at 60% or more. Both handlers pass requests and replies through the shared AnsQC and HexOut
' fields.
Option Strict Off
Option Explicit On

Partial Friend Class FormCDMA1X_Diag1
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every failure jumps to EndGPSSensTest, which ends any active call, reports the result,
    ''' restores the capture buffer's clear state and re-enables the controls. An exception goes to
    ''' the Catch at the bottom and does not pass through that block.
    ''' </summary>
    Private Sub cmdGPSSens_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGPSSens.Click
        ' Starts False, so any early jump to the end block is reported as a failure unless
        ' GPSSensAbort is set.
        Dim GPSSensTestPass As Boolean

        Try

            '*****handles the best case/worse case loop variables
            Dim LoopNum As Integer
            '*****

            Dim CRC16_Calc As Integer
            Dim Data_In As String = ""
            Dim Clm() As String = Nothing
            Dim Temp As String = ""
            Dim Rec_Line As String = ""
            Dim ESN As String = ""
            Dim UID_Conv As String = ""
            Dim CMD1 As String = "", CMD2 As String = "", CMD3 As String = ""
            Dim LoopCounter As Integer
            Dim Percentage As Double
            Dim Pos As Integer
            Dim ii As Integer
            Dim TimeStamp As Date
            Dim CallActive As Boolean = False

            ' Saves the configured timeout so it can be restored after the one-second ESN read.
            Dim CommTimeoutTemp As Single = CmdTimeout


            lblPercentage.Text = ""
            lblPercentage.Visible = True

            GPSSensAbort = False
            cmdGPSSens.Enabled = False
            cmdAbort.Visible = True
            lblGPSSense.Text = "Begin Testing...."
            lblGPSSense.Visible = True
            lblRequests.Enabled = False
            txtNumLoops.Enabled = False
            prgGPSSens.Visible = True
            prgGPSSens.Value = 1
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            Pos = 0
            ' One more than the loop count so Value, set from 1 up to the loop count, stays in
            ' range; "10" loops gives Maximum 11.
            prgGPSSens.Maximum = Val(txtNumLoops.Text) + 1
            ' The loop always sends CMD1, CMD2 and CMD3 in that order, so swapping these
            ' assignments changes the order sent to the radio. On the 6x00 path the 0700001B
            ' command is sent once before the call instead of inside the loop.
            If SubMA = SubMAType.i510x Or SubMA = SubMAType.i510x_iden Then
                UID_Conv = "5x00"
                CMD1 = "0700001B"
                CMD2 = "011100800001140B000E00400000100000D000FF"
                CMD3 = "0226006C0001052000020A0001E00210620A30E41251661A71E007A08A49A8AACBB0CB4DB8EBCF8000"
            Else
                UID_Conv = "6x00"
                CMD1 = "011100800001140B000E00400000100000D000FF"
                CMD2 = "0226006C0001052000020A0001E00210620A30E41251661A71E007A08A49A8AACBB0CB4DB8EBCF8000"
                CMD3 = "07000009"
            End If

            Try
                ' The empty Catch tolerates a folder that already exists. Any other failure
                ' surfaces later when FileOpen is reported.
                MkDir(RCAppPath & "\gps_logs")
            Catch
            End Try

            '*****Set Comm Timeout
            AnsGeneral = CommP2KPtr.SetCmdTimeout(1)  'set timeout to 1 second for faster response
            '******

            '*****Open RS232 port
            If CommMode = CommModeType.RS232 Then SetupCommPort(CommPort, BaudRateDefault)

            ' Diagnostic mode is requested at the default baud rate, and the faster rate below
            ' only applies to the commands that follow.
            CommQC("DiagMode", AnsQC, "", HexOut, True)

            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            '*****Change port to higher baud rate
            If CommMode = CommModeType.RS232 Then
                If UID_Conv = "5x00" Then
                    SetupCommPort(CommPort, 38400)
                ElseIf UID_Conv = "6x00" Then
                    SetupCommPort(CommPort, 115200)
                End If
            End If
            '******


            'call read nv in case port needs opening and QC value needs setting
            CommQC("NVRead", AnsQC, "000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000000", HexOut, True)

            '*****Get the ESN and assign filename string
            TimeStamp = Date.Now
            '******

            If AnsQC = True Then
                ' Reverses byte order from the first four reply bytes; a reply starting "78563412"
                ' gives ESN "12345678". The ESN names all three log files.
                ESN = Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2) & Mid(HexOut, 3, 2) & Mid(HexOut, 1, 2)
            Else
                ESN = "NoESN"
            End If

            AnsGeneral = CommP2KPtr.SetCmdTimeout(CommTimeoutTemp)

            '*****Turn On Logging
            If UID_Conv = "5x00" Then
                CommQC("ExtendedLogging", AnsQC, "CC000000000000000318000000000000000000000000000000000000", HexOut, True)
            Else
                CommQC("RawData", AnsQC, "73000000030000000100000067010000000000000000C0000000000000000000000000000000000000000000000000000000000000000000000000010000", HexOut, True)
            End If
            '******

            If AnsQC = False Then
                IntResponse = MsgBox("Could not enable logging.", MsgBoxStyle.Critical, "Error")
                GoTo EndGPSSensTest
            End If

            '*****Clear QCEye Buffer
            AnsGeneral = CommQCPtr.SetClearBufferState(False)
            ' Disables automatic clearing so the logged frames accumulate until
            ' GetGlobalTempBuffer reads them after the call. The end block sets clearing back on.
            AnsGeneral = CommQCPtr.ClearGlobalTempBuffer
            Wait_Monitor(2)
            '******

            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            Data_In = ""
            'need to place the call before doing gps session
            If UID_Conv = "6x00" Then
                CommQC("GPSSession", AnsQC, "07000004", HexOut, True)
                Wait_Monitor(1)
                CommQC("GPSSession", AnsQC, "0700001B", HexOut, True)
                Wait_Monitor(1)
            End If

            '*****Begin Call
            CommQC("CallOrig", AnsQC, "0335353500000000000000000000000000000000000000000000000000000000000200", HexOut, True)

            If AnsQC = False Then
                IntResponse = MsgBox("Could not place call.", MsgBoxStyle.Critical, "Error")
                GoTo EndGPSSensTest
            End If
            ' Set only after the call succeeds, so the end block ends a call only when one was
            ' placed.
            CallActive = True
            '******


            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            '*****Possible abort
            If GPSSensAbort = True Then GoTo EndGPSSensTest

            '******
            Comm_Port_In_Use = True
            ' The port flag is held True only for the duration of each wait.
            Wait_Monitor(9)
            Comm_Port_In_Use = False
            '*****

            '*****Possible abort
            If GPSSensAbort = True Then GoTo EndGPSSensTest

            '******

            '*****Loop chk for best/worse case
            For LoopNum = 1 To Val(txtNumLoops.Text)
                'Possible abort
                If GPSSensAbort = True Then GoTo EndGPSSensTest

                ' Progress advances once per loop. The final Value equals the loop count, one
                ' below Maximum.
                prgGPSSens.Value = LoopNum
                lblGPSSense.Text = "Testing Loop " & LoopNum & " of " & Val(txtNumLoops.Text) & "...."
                'Fill the Mobile GPS logs

                'End AFLT
                CommQC("GPSSession", AnsQC, CMD1, HexOut, True)

                If AnsQC = False Then
                    IntResponse = MsgBox("GPS Session command to end AFLT unsuccessful.", MsgBoxStyle.Critical, "Error")
                    GoTo EndGPSSensTest
                End If

                'Acquisition
                CommQC("GPSSession", AnsQC, CMD2, HexOut, True)

                If AnsQC = False Then
                    IntResponse = MsgBox("GPS Session command for acquisition unsuccessful.", MsgBoxStyle.Critical, "Error")
                    GoTo EndGPSSensTest
                End If

                'Sensitivty
                CommQC("GPSSession", AnsQC, CMD3, HexOut, True)

                If AnsQC = False Then
                    IntResponse = MsgBox("GPS Session command for sensitivity unsuccessful.", MsgBoxStyle.Critical, "Error")
                    GoTo EndGPSSensTest
                End If

                System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
                '*****Possible Abort 
                If GPSSensAbort = True Then GoTo EndGPSSensTest

                '******
                Comm_Port_In_Use = True
                Wait_Monitor(5)
                Comm_Port_In_Use = False
                '*****

                '*****Possible Abort 
                If GPSSensAbort = True Then GoTo EndGPSSensTest

                '******
            Next LoopNum
            '******

            '*****End call
            CommQC("CallEnd", AnsQC, "", "", True)
            ' Cleared before the result check, so a failed CallEnd is not retried by the end
            ' block.
            CallActive = False

            If AnsQC = False Then
                IntResponse = MsgBox("Could not end call.", MsgBoxStyle.Critical, "Error")
                GoTo EndGPSSensTest
            End If
            '******

            'End loop here
            '******
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            '*****

            lblGPSSense.Text = "Gathering stored data...."

            '*****Capture log
            Data_In = CommQCPtr.GetGlobalTempBuffer
            ' Stays True from here until the end block sets it False.
            Comm_Port_In_Use = True


            '*****If no data found then error out
            If Data_In = "" Or Len(Data_In) = 0 Then
                ' Setting the abort flag makes the end block report this case as aborted rather
                ' than failed.
                GPSSensAbort = True
                IntResponse = MsgBox("No data was returned from the radio.  Not able to determine gps sensitivity.", MsgBoxStyle.Critical, "Error")
                GoTo EndGPSSensTest

            End If
            '******

            lblGPSSense.Text = "Converting data string...."

            '*****Store data
            Try
                ' Append mode keeps earlier runs for the same ESN; each run starts with a blank
                ' line and its timestamp.
                FileOpen(1, RCAppPath & "\gps_logs\" & ESN & ".rgd", OpenMode.Append)
            Catch
                IntResponse = MsgBox("Error while attempting to open file.", MsgBoxStyle.Critical, "Error")
                ' The end block restores the buttons, the buffer clear state and the port flag.
                GoTo EndGPSSensTest
            End Try
            PrintLine(1, "")
            PrintLine(1, TimeStamp)

            ' ii indexes the last stored frame; -1 means none were kept.
            ii = -1
            ' Splits the buffer at each "7E" byte, scanning only on two-character boundaries. For
            ' "10AB7E20CD7E", the first pass cuts "10AB7E" and keeps it because it starts with
            ' "10". The second pass cuts "20CD7E", drops it, and the empty remainder jumps to
            ' GotAll.
            Do
                For LoopCounter = 1 To Len(Data_In) / 2
                    Temp = Mid(Data_In, LoopCounter * 2 - 1, 2)
                    Select Case Temp
                        Case "7E"
                            Rec_Line = Mid(Data_In, 1, LoopCounter * 2)
                            Data_In = Mid(Data_In, LoopCounter * 2 + 1)
                            If Mid(Rec_Line, 1, 2) = "10" Then
                                ii = ii + 1
                                ' Clm starts as Nothing and grows by one per kept frame.
                                ' UBound(Clm) is only used below after ii is confirmed to be at
                                ' least 0.
                                ReDim Preserve Clm(ii)
                                Clm(ii) = Rec_Line
                                PrintLine(1, Clm(ii))
                            End If
                            If Len(Data_In) = 0 Then
                                GoTo GotAll
                            Else
                                ' Restarts the For loop at position 1 on the shortened Data_In.
                                Continue Do
                            End If
                    End Select
                Next LoopCounter
                ' Reached when the remaining text holds no "7E", so those trailing bytes are not
                ' stored.
                Exit Do
            Loop
GotAll:

            FileClose(1)
            '*****Calculate Percentage for reported GPS position tracked
            If ii = -1 Then
                ' OLE colours are BGR, so &HFF is red; &H8000 below is green.
                lblPercentage.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
                lblPercentage.Text = "Percentage = 0%.  FAIL"
                GPSSensTestPass = False
                GoTo EndGPSSensTest
            End If
            '*****Convert file to cgd
            Try
                ' The .cgd file gets each frame's payload after unescaping and trimming by its
                ' length field.
                FileOpen(1, RCAppPath & "\gps_logs\" & ESN & ".cgd", OpenMode.Append)
            Catch
                IntResponse = MsgBox("Error while attempting to open file.", MsgBoxStyle.Critical, "Error")
                GoTo EndGPSSensTest
            End Try

            PrintLine(1, "")
            PrintLine(1, TimeStamp)

            lblGPSSense.Text = "Storing DLF file...."

            'CRC error checking
            For LoopCounter = 0 To UBound(Clm)
                Data_In = Clm(LoopCounter)
                ' Receives the raw frame and the array slot; the lines that follow parse that slot
                ' as the unescaped frame.
                Call CommQCPtr.Convert_From_Escape(Data_In, Clm(LoopCounter))
                ' The length is bytes 3 and 4 read little-endian: characters 5-8 of "0C00" become
                ' "000C", which is 12. That keeps 24 hex characters starting at character 9.
                CRC16_Calc = CInt(Hex2Dec(Mid(Clm(LoopCounter), 7, 2) & Mid(Clm(LoopCounter), 5, 2), False))
                Clm(LoopCounter) = Mid(Clm(LoopCounter), 9, CRC16_Calc * 2)
                PrintLine(1, Clm(LoopCounter))
            Next LoopCounter

            FileClose(1)
            '*****Open agd file
            Rec_Line = ""
            For LoopCounter = 0 To UBound(Clm)
                For LoopNum = 1 To Len(Clm(LoopCounter)) / 2
                    Temp = Mid(Clm(LoopCounter), LoopNum * 2 - 1, 2)
                    ' Each hex pair becomes one character, so "4142" adds "AB". All payloads are
                    ' concatenated into a single .agd line.
                    Rec_Line = Rec_Line & Chr(CInt(Hex2Dec(Temp, False)))
                Next LoopNum
            Next LoopCounter

            Try
                FileOpen(1, RCAppPath & "\gps_logs\" & ESN & ".agd", OpenMode.Append)
            Catch
                IntResponse = MsgBox("Error while attempting to open file.", MsgBoxStyle.Critical, "Error")
                GoTo EndGPSSensTest
            End Try
            PrintLine(1, "")
            PrintLine(1, TimeStamp)
            PrintLine(1, Rec_Line)
            FileClose(1)

            '*****Decode Position file, Decode for data and generate report for best/worst case
            For LoopCounter = 0 To UBound(Clm)
                ' Counts frames, not loops, whose trimmed payload has "3710" at characters 5-8 and
                ' "04" at characters 33-34.
                If Mid(Clm(LoopCounter), 5, 4) = "3710" AndAlso Mid(Clm(LoopCounter), 33, 2) = "04" Then
                    Pos = Pos + 1
                End If
            Next LoopCounter

            ' Rounded to one decimal: 5 matches in 8 loops gives 62.5, a PASS. 3 of 5 gives
            ' exactly 60, also a PASS because the test is >=.
            Percentage = System.Math.Round(Pos / Val(txtNumLoops.Text) * 100, 1)
            If Percentage >= 60 Then
                lblPercentage.ForeColor = System.Drawing.ColorTranslator.FromOle(&H8000)
                lblPercentage.Text = "Percentage = " & Percentage & "%.  PASS"
                GPSSensTestPass = True
            Else
                lblPercentage.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
                lblPercentage.Text = "Percentage = " & Percentage & "%.  FAIL"
                GPSSensTestPass = False
            End If

' Reached by every GoTo and by normal completion.
EndGPSSensTest:

            If CallActive Then
                CommQC("CallEnd", AnsQC, "", "", True)
                CallActive = False
            End If

            '******

            If GPSSensAbort = True Then
                ' Abort takes priority over the pass/fail result, so a run stopped after partial
                ' data still reports aborted.
                PrintStatus("NEW", 0)
                PrintStatus("GPS Sensitivity test aborted...", 2)
            ElseIf GPSSensTestPass = False Then
                PrintStatus("NEW", 0)
                PrintStatus("GPS Sensitivity test failed...", 2)
            Else
                PrintStatus("NEW", 0)
                PrintStatus("GPS Sensitivity test passed...", 1)
            End If

            'clear any data left over from non-log commands

            AnsGeneral = CommQCPtr.SetClearBufferState(True)
            ' Re-enables buffer clearing and empties what remains, so the next command's replies
            ' are not mixed with log data.
            AnsGeneral = CommQCPtr.ClearGlobalTempBuffer

            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default


            lblGPSSense.Visible = False
            cmdAbort.Visible = False
            cmdGPSSens.Enabled = True
            Comm_Port_In_Use = False
            prgGPSSens.Visible = False
            lblRequests.Enabled = True
            txtNumLoops.Enabled = True

            Exit Sub
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub
    Private Sub cmdPeek_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPeek.Click

        Dim PeekAddress As String
        Dim PeekLen As String


        Try

            PeekAddress = ""
            PeekLen = ""


            'issue Peek command
            'address is page/offset format 00000xyz where xy is page and z is offset

            PeekAddress = Trim(UCase(txtPeekAddress.Text))
            ' Left-pads the address to eight hex digits: "1A3" becomes "000001A3". More than eight
            ' characters gives a negative count, which throws into ErrorHandler.
            PeekAddress = New String("0"c, 8 - Len(PeekAddress)) & PeekAddress

            'the read length is variable from 01-FF
            PeekLen = Hex(CInt(txtPeekLen.Text))
            ' A length of 16 gives Hex "10", padded to "0010".
            PeekLen = New String("0"c, 4 - Len(PeekLen)) & PeekLen

            'send command, read answer, print result to output file
            If Val(txtPeekLen.Text) > 16 Then
                ' This check runs after the CInt conversion above, so non-numeric input throws
                ' before it is reached.
                IntResponse = MsgBox("Maximum of 16 bytes allowed at one time.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' Sends the address and length little-endian: "000001A3" and "0010" produce
            ' "A30100001000".
            HexIn = Mid(PeekAddress, 7, 2) & Mid(PeekAddress, 5, 2) & Mid(PeekAddress, 3, 2) & Mid(PeekAddress, 1, 2) & Mid(PeekLen, 3, 2) & Mid(PeekLen, 1, 2)
            CommQC("Peek", AnsQC, HexIn, HexOut, True)

            If AnsQC = True Then
                'check for multislot error or other nondata response
                HexOut = Mid(HexOut, 13)
                ' Skips the first six reply bytes and returns exactly the requested number of
                ' bytes as hex.
                txtPeekData.Text = Mid(HexOut, 1, Val(txtPeekLen.Text) * 2)
            Else
                txtPeekData.Text = "Error!"
            End If

            Exit Sub
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

End Class
