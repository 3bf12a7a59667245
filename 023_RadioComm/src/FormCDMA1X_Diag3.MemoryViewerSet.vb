' Writes edits from the form's twenty memory-viewer rows back out as "Poke" commands through
' CommQC. Each row pairs a txtAddressN box with a txtDataN box that holds up to four 8-character
' words. The row's data, after General.StripSpaces, is compared with that row's LineNData field,
' and only words that differ from it are sent. Rows run in order 1 to 20 and words in order within
' each row, with one CommQC call per changed word, all sharing the form's AnsQC and HexOut fields.
' The save and open-file buttons stay disabled during the sends and are re-enabled at the end or
' after any exception.
Partial Public Class FormCDMA1X_Diag3
    Inherits System.Windows.Forms.Form


#Region "Declarations"

#End Region

    ''' <summary>
    ''' Click handler for cmdMemoryViewerSet. The twenty row blocks are identical except for which
    ''' txtDataN, txtAddressN and LineNData they read, so any change to the command format must be
    ''' made in every block. Nothing here assigns a LineNData field, so the baselines are the same
    ''' after the click as before it.
    ''' </summary>
    Private Sub cmdMemoryViewerSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMemoryViewerSet.Click
        Try


            ' ErrorText holds the current row's zero-padded address text, not an error message,
            ' and MemAdd holds the value Hex2Dec makes of it. YY is the word offset and ii3 the
            ' 1-based character position of the word. All four are reused by every row and reset
            ' before use, so no value carries over from one row to the next.
            Dim ErrorText As String
            Dim MemAdd As Integer
            Dim YY, ii3 As Integer

            ' Turned off before any command is sent, so neither button can start other work while
            ' the pokes for the rows are going out.
            cmdDataSave.Enabled = False
            ButtonOpenFile.Enabled = False

            Dim Qmode As String
            Dim QCmd As String
            Dim WritePort As Boolean

            ' The whole-row test comes first. An unchanged row is skipped entirely, so its address
            ' box is never parsed and cannot raise an error even if it holds bad text.
            If Not General.StripSpaces(Me.txtData1.Text) = Line1Data Then

                ' Left-pads the address to eight characters: "1A0" gets five zeros and becomes
                ' "000001A0", and an empty box gives eight zeros. An address longer than eight
                ' characters makes the count negative, so the String constructor throws
                ' ArgumentOutOfRangeException and control jumps to Catch.
                ErrorText = New String("0", 8 - Len(Me.txtAddress1.Text))
                ErrorText = ErrorText & Me.txtAddress1.Text


                ' MemAdd is the row's base value. The loop below adds each word's YY offset to it,
                ' so only this one conversion is needed per row.
                MemAdd = Hex2Dec(ErrorText, False)

                ' ii3 and YY advance together. YY takes 0, 4, 8 and 12 while ii3 takes 1, 9, 17
                ' and 25, so each pass takes the next eight characters of the stripped text and
                ' pairs them with the next offset from MemAdd.
                ii3 = 1
                For YY = 0 To 12 Step 4
                    ' Mid returns a shorter or empty string when the text ends early. A word cut
                    ' short by the edit therefore differs from its baseline and is sent with what
                    ' remains, padded after its last digit with "0" to the four bytes the length
                    ' gives, so each byte left keeps its address. Characters past position 32 are
                    ' never compared or sent.
                    If Not Mid(General.StripSpaces(Me.txtData1.Text), ii3, 8) = Mid(Line1Data, ii3, 8) Then

                        'Modify corresponding data address in HexOut and increment address
                        Qmode = "Poke"
                        ' The command text is the ByteSwap of Dec2Hex(MemAdd + YY, 4), then the
                        ' literal "04", then eight data characters. With MemAdd at 256, the four
                        ' passes format 256, 260, 264 and 268. The outer Mid keeps exactly eight
                        ' characters, so a three-character tail "ABC" goes out as "ABC00000", and
                        ' a word lying wholly past the text's end goes out as "00000000".
                        QCmd = ByteSwap(Dec2Hex(MemAdd + YY, 4)) & "04" & Mid(Mid(General.StripSpaces(Me.txtData1.Text), ii3, 8) & "00000000", 1, 8)
                        WritePort = True
                        ' Qmode and WritePort are given the same values before every call. The
                        ' same form-level AnsQC and HexOut fields are passed each time, in row and
                        ' word order.
                        CommQC(Qmode, AnsQC, QCmd, HexOut, WritePort)
                    End If

                    ' Advanced whether or not the word was sent, so the character position stays
                    ' matched to YY on the next pass.
                    ii3 = ii3 + 8

                Next
            End If

            ' Row 2. This block and the blocks for rows 3 to 20 repeat row 1 step for step, each
            ' using its own txtDataN, txtAddressN and LineNData.
            If Not General.StripSpaces(Me.txtData2.Text) = Line2Data Then

                ' An address longer than eight characters throws here, as in row 1. By then, any
                ' changed words from row 1 have already been passed to CommQC, and rows 2 to 20
                ' send nothing.
                ErrorText = New String("0", 8 - Len(Me.txtAddress2.Text))
                ErrorText = ErrorText & Me.txtAddress2.Text


                MemAdd = Hex2Dec(ErrorText, False)

                ii3 = 1
                For YY = 0 To 12 Step 4
                    ' Each word is compared on its own. Editing one digit in this row's second
                    ' word sends only that word, built from characters 9 to 16 with YY at 4.
                    If Not Mid(General.StripSpaces(Me.txtData2.Text), ii3, 8) = Mid(Line2Data, ii3, 8) Then

                        'Modify corresponding data address in HexOut and increment address
                        Qmode = "Poke"
                        QCmd = ByteSwap(Dec2Hex(MemAdd + YY, 4)) & "04" & Mid(Mid(General.StripSpaces(Me.txtData2.Text), ii3, 8) & "00000000", 1, 8)
                        WritePort = True
                        CommQC(Qmode, AnsQC, QCmd, HexOut, WritePort)
                    End If
                    ii3 = ii3 + 8

                Next
            End If


            If Not General.StripSpaces(Me.txtData3.Text) = Line3Data Then

                ErrorText = New String("0", 8 - Len(Me.txtAddress3.Text))
                ErrorText = ErrorText & Me.txtAddress3.Text


                MemAdd = Hex2Dec(ErrorText, False)

                ii3 = 1
                For YY = 0 To 12 Step 4
                    If Not Mid(General.StripSpaces(Me.txtData3.Text), ii3, 8) = Mid(Line3Data, ii3, 8) Then

                        'Modify corresponding data address in HexOut and increment address
                        Qmode = "Poke"
                        QCmd = ByteSwap(Dec2Hex(MemAdd + YY, 4)) & "04" & Mid(Mid(General.StripSpaces(Me.txtData3.Text), ii3, 8) & "00000000", 1, 8)
                        WritePort = True
                        CommQC(Qmode, AnsQC, QCmd, HexOut, WritePort)
                    End If
                    ii3 = ii3 + 8

                Next
            End If

            If Not General.StripSpaces(Me.txtData4.Text) = Line4Data Then

                ' The padding uses only this row's address box. Two rows with the same address
                ' produce commands with the same address part, and the later row's commands are
                ' sent after the earlier row's.
                ErrorText = New String("0", 8 - Len(Me.txtAddress4.Text))
                ErrorText = ErrorText & Me.txtAddress4.Text


                MemAdd = Hex2Dec(ErrorText, False)

                ii3 = 1
                For YY = 0 To 12 Step 4
                    If Not Mid(General.StripSpaces(Me.txtData4.Text), ii3, 8) = Mid(Line4Data, ii3, 8) Then

                        'Modify corresponding data address in HexOut and increment address
                        Qmode = "Poke"
                        QCmd = ByteSwap(Dec2Hex(MemAdd + YY, 4)) & "04" & Mid(Mid(General.StripSpaces(Me.txtData4.Text), ii3, 8) & "00000000", 1, 8)
                        WritePort = True
                        CommQC(Qmode, AnsQC, QCmd, HexOut, WritePort)
                    End If

                    ii3 = ii3 + 8

                Next
            End If

            If Not General.StripSpaces(Me.txtData5.Text) = Line5Data Then

                ErrorText = New String("0", 8 - Len(Me.txtAddress5.Text))
                ErrorText = ErrorText & Me.txtAddress5.Text


                MemAdd = Hex2Dec(ErrorText, False)

                ii3 = 1
                For YY = 0 To 12 Step 4
                    If Not Mid(General.StripSpaces(Me.txtData5.Text), ii3, 8) = Mid(Line5Data, ii3, 8) Then

                        'Modify corresponding data address in HexOut and increment address
                        Qmode = "Poke"
                        QCmd = ByteSwap(Dec2Hex(MemAdd + YY, 4)) & "04" & Mid(Mid(General.StripSpaces(Me.txtData5.Text), ii3, 8) & "00000000", 1, 8)
                        WritePort = True
                        CommQC(Qmode, AnsQC, QCmd, HexOut, WritePort)
                    End If
                    ii3 = ii3 + 8

                Next
            End If

            ' If the row's baseline is shorter than the edited text, Mid on the baseline returns a
            ' shorter or empty string. For example, with a 16-character LineN6Data and 32 typed
            ' characters, words 3 and 4 compare against empty text and are both sent.
            If Not General.StripSpaces(Me.txtData6.Text) = Line6Data Then

                ErrorText = New String("0", 8 - Len(Me.txtAddress6.Text))
                ErrorText = ErrorText & Me.txtAddress6.Text


                MemAdd = Hex2Dec(ErrorText, False)

                ii3 = 1
                For YY = 0 To 12 Step 4
                    If Not Mid(General.StripSpaces(Me.txtData6.Text), ii3, 8) = Mid(Line6Data, ii3, 8) Then

                        'Modify corresponding data address in HexOut and increment address
                        Qmode = "Poke"
                        QCmd = ByteSwap(Dec2Hex(MemAdd + YY, 4)) & "04" & Mid(Mid(General.StripSpaces(Me.txtData6.Text), ii3, 8) & "00000000", 1, 8)
                        WritePort = True
                        CommQC(Qmode, AnsQC, QCmd, HexOut, WritePort)
                    End If
                    ii3 = ii3 + 8

                Next
            End If

            If Not General.StripSpaces(Me.txtData7.Text) = Line7Data Then

                ErrorText = New String("0", 8 - Len(Me.txtAddress7.Text))
                ErrorText = ErrorText & Me.txtAddress7.Text


                MemAdd = Hex2Dec(ErrorText, False)

                ii3 = 1
                For YY = 0 To 12 Step 4
                    If Not Mid(General.StripSpaces(Me.txtData7.Text), ii3, 8) = Mid(Line7Data, ii3, 8) Then

                        'Modify corresponding data address in HexOut and increment address
                        Qmode = "Poke"
                        QCmd = ByteSwap(Dec2Hex(MemAdd + YY, 4)) & "04" & Mid(Mid(General.StripSpaces(Me.txtData7.Text), ii3, 8) & "00000000", 1, 8)
                        WritePort = True
                        CommQC(Qmode, AnsQC, QCmd, HexOut, WritePort)
                    End If
                    ii3 = ii3 + 8

                Next
            End If

            If Not General.StripSpaces(Me.txtData8.Text) = Line8Data Then

                ErrorText = New String("0", 8 - Len(Me.txtAddress8.Text))
                ErrorText = ErrorText & Me.txtAddress8.Text


                MemAdd = Hex2Dec(ErrorText, False)

                ii3 = 1
                For YY = 0 To 12 Step 4
                    If Not Mid(General.StripSpaces(Me.txtData8.Text), ii3, 8) = Mid(Line8Data, ii3, 8) Then

                        'Modify corresponding data address in HexOut and increment address
                        Qmode = "Poke"
                        QCmd = ByteSwap(Dec2Hex(MemAdd + YY, 4)) & "04" & Mid(Mid(General.StripSpaces(Me.txtData8.Text), ii3, 8) & "00000000", 1, 8)
                        WritePort = True
                        CommQC(Qmode, AnsQC, QCmd, HexOut, WritePort)
                    End If
                    ii3 = ii3 + 8

                Next
            End If

            If Not General.StripSpaces(Me.txtData9.Text) = Line9Data Then

                ErrorText = New String("0", 8 - Len(Me.txtAddress9.Text))
                ErrorText = ErrorText & Me.txtAddress9.Text


                MemAdd = Hex2Dec(ErrorText, False)

                ii3 = 1
                For YY = 0 To 12 Step 4
                    If Not Mid(General.StripSpaces(Me.txtData9.Text), ii3, 8) = Mid(Line9Data, ii3, 8) Then

                        'Modify corresponding data address in HexOut and increment address
                        Qmode = "Poke"
                        QCmd = ByteSwap(Dec2Hex(MemAdd + YY, 4)) & "04" & Mid(Mid(General.StripSpaces(Me.txtData9.Text), ii3, 8) & "00000000", 1, 8)
                        WritePort = True
                        CommQC(Qmode, AnsQC, QCmd, HexOut, WritePort)
                    End If

                    ii3 = ii3 + 8

                Next
            End If

            ' Deleting characters shifts everything after them to the left. Each later word of
            ' this row whose shifted characters now differ from the baseline is resent in its
            ' shifted form, not only the word where the deletion was made.
            If Not General.StripSpaces(Me.txtData10.Text) = Line10Data Then

                ErrorText = New String("0", 8 - Len(Me.txtAddress10.Text))
                ErrorText = ErrorText & Me.txtAddress10.Text


                MemAdd = Hex2Dec(ErrorText, False)

                ii3 = 1
                For YY = 0 To 12 Step 4
                    If Not Mid(General.StripSpaces(Me.txtData10.Text), ii3, 8) = Mid(Line10Data, ii3, 8) Then

                        'Modify corresponding data address in HexOut and increment address
                        Qmode = "Poke"
                        QCmd = ByteSwap(Dec2Hex(MemAdd + YY, 4)) & "04" & Mid(Mid(General.StripSpaces(Me.txtData10.Text), ii3, 8) & "00000000", 1, 8)
                        WritePort = True
                        CommQC(Qmode, AnsQC, QCmd, HexOut, WritePort)
                    End If
                    ii3 = ii3 + 8

                Next
            End If
            If Not General.StripSpaces(Me.txtData11.Text) = Line11Data Then

                ErrorText = New String("0", 8 - Len(Me.txtAddress11.Text))
                ErrorText = ErrorText & Me.txtAddress11.Text


                MemAdd = Hex2Dec(ErrorText, False)

                ii3 = 1
                For YY = 0 To 12 Step 4
                    If Not Mid(General.StripSpaces(Me.txtData11.Text), ii3, 8) = Mid(Line11Data, ii3, 8) Then

                        'Modify corresponding data address in HexOut and increment address
                        Qmode = "Poke"
                        QCmd = ByteSwap(Dec2Hex(MemAdd + YY, 4)) & "04" & Mid(Mid(General.StripSpaces(Me.txtData11.Text), ii3, 8) & "00000000", 1, 8)
                        WritePort = True
                        CommQC(Qmode, AnsQC, QCmd, HexOut, WritePort)
                    End If
                    ii3 = ii3 + 8

                Next
            End If
            If Not General.StripSpaces(Me.txtData12.Text) = Line12Data Then

                ErrorText = New String("0", 8 - Len(Me.txtAddress12.Text))
                ErrorText = ErrorText & Me.txtAddress12.Text


                MemAdd = Hex2Dec(ErrorText, False)

                ii3 = 1
                For YY = 0 To 12 Step 4
                    If Not Mid(General.StripSpaces(Me.txtData12.Text), ii3, 8) = Mid(Line12Data, ii3, 8) Then

                        'Modify corresponding data address in HexOut and increment address
                        Qmode = "Poke"
                        QCmd = ByteSwap(Dec2Hex(MemAdd + YY, 4)) & "04" & Mid(Mid(General.StripSpaces(Me.txtData12.Text), ii3, 8) & "00000000", 1, 8)
                        WritePort = True
                        CommQC(Qmode, AnsQC, QCmd, HexOut, WritePort)
                    End If
                    ii3 = ii3 + 8

                Next
            End If
            ' A row can pass the whole-row test because of characters beyond position 32 alone. In
            ' that case every word comparison is equal, so the block is entered but no command is
            ' sent for the row.
            If Not General.StripSpaces(Me.txtData13.Text) = Line13Data Then

                ErrorText = New String("0", 8 - Len(Me.txtAddress13.Text))
                ErrorText = ErrorText & Me.txtAddress13.Text


                MemAdd = Hex2Dec(ErrorText, False)

                ii3 = 1
                For YY = 0 To 12 Step 4
                    If Not Mid(General.StripSpaces(Me.txtData13.Text), ii3, 8) = Mid(Line13Data, ii3, 8) Then

                        'Modify corresponding data address in HexOut and increment address
                        Qmode = "Poke"
                        QCmd = ByteSwap(Dec2Hex(MemAdd + YY, 4)) & "04" & Mid(Mid(General.StripSpaces(Me.txtData13.Text), ii3, 8) & "00000000", 1, 8)
                        WritePort = True
                        CommQC(Qmode, AnsQC, QCmd, HexOut, WritePort)
                    End If
                    ii3 = ii3 + 8

                Next
            End If
            If Not General.StripSpaces(Me.txtData14.Text) = Line14Data Then

                ErrorText = New String("0", 8 - Len(Me.txtAddress14.Text))
                ErrorText = ErrorText & Me.txtAddress14.Text


                MemAdd = Hex2Dec(ErrorText, False)

                ii3 = 1
                For YY = 0 To 12 Step 4
                    If Not Mid(General.StripSpaces(Me.txtData14.Text), ii3, 8) = Mid(Line14Data, ii3, 8) Then

                        'Modify corresponding data address in HexOut and increment address
                        Qmode = "Poke"
                        QCmd = ByteSwap(Dec2Hex(MemAdd + YY, 4)) & "04" & Mid(Mid(General.StripSpaces(Me.txtData14.Text), ii3, 8) & "00000000", 1, 8)
                        WritePort = True
                        CommQC(Qmode, AnsQC, QCmd, HexOut, WritePort)
                    End If
                    ii3 = ii3 + 8

                Next
            End If
            If Not General.StripSpaces(Me.txtData15.Text) = Line15Data Then

                ErrorText = New String("0", 8 - Len(Me.txtAddress15.Text))
                ErrorText = ErrorText & Me.txtAddress15.Text


                MemAdd = Hex2Dec(ErrorText, False)

                ii3 = 1
                For YY = 0 To 12 Step 4
                    If Not Mid(General.StripSpaces(Me.txtData15.Text), ii3, 8) = Mid(Line15Data, ii3, 8) Then

                        'Modify corresponding data address in HexOut and increment address
                        Qmode = "Poke"
                        QCmd = ByteSwap(Dec2Hex(MemAdd + YY, 4)) & "04" & Mid(Mid(General.StripSpaces(Me.txtData15.Text), ii3, 8) & "00000000", 1, 8)
                        WritePort = True
                        CommQC(Qmode, AnsQC, QCmd, HexOut, WritePort)
                    End If
                    ii3 = ii3 + 8

                Next
            End If
            If Not General.StripSpaces(Me.txtData16.Text) = Line16Data Then

                ErrorText = New String("0", 8 - Len(Me.txtAddress16.Text))
                ErrorText = ErrorText & Me.txtAddress16.Text


                MemAdd = Hex2Dec(ErrorText, False)

                ii3 = 1
                For YY = 0 To 12 Step 4
                    If Not Mid(General.StripSpaces(Me.txtData16.Text), ii3, 8) = Mid(Line16Data, ii3, 8) Then

                        'Modify corresponding data address in HexOut and increment address
                        Qmode = "Poke"
                        QCmd = ByteSwap(Dec2Hex(MemAdd + YY, 4)) & "04" & Mid(Mid(General.StripSpaces(Me.txtData16.Text), ii3, 8) & "00000000", 1, 8)
                        WritePort = True
                        CommQC(Qmode, AnsQC, QCmd, HexOut, WritePort)
                    End If
                    ii3 = ii3 + 8

                Next
            End If
            If Not General.StripSpaces(Me.txtData17.Text) = Line17Data Then

                ErrorText = New String("0", 8 - Len(Me.txtAddress17.Text))
                ErrorText = ErrorText & Me.txtAddress17.Text


                MemAdd = Hex2Dec(ErrorText, False)

                ii3 = 1
                For YY = 0 To 12 Step 4
                    If Not Mid(General.StripSpaces(Me.txtData17.Text), ii3, 8) = Mid(Line17Data, ii3, 8) Then

                        'Modify corresponding data address in HexOut and increment address
                        Qmode = "Poke"
                        QCmd = ByteSwap(Dec2Hex(MemAdd + YY, 4)) & "04" & Mid(Mid(General.StripSpaces(Me.txtData17.Text), ii3, 8) & "00000000", 1, 8)
                        WritePort = True
                        CommQC(Qmode, AnsQC, QCmd, HexOut, WritePort)
                    End If
                    ii3 = ii3 + 8

                Next
            End If
            If Not General.StripSpaces(Me.txtData18.Text) = Line18Data Then

                ErrorText = New String("0", 8 - Len(Me.txtAddress18.Text))
                ErrorText = ErrorText & Me.txtAddress18.Text


                MemAdd = Hex2Dec(ErrorText, False)

                ii3 = 1
                For YY = 0 To 12 Step 4
                    If Not Mid(General.StripSpaces(Me.txtData18.Text), ii3, 8) = Mid(Line18Data, ii3, 8) Then

                        'Modify corresponding data address in HexOut and increment address
                        Qmode = "Poke"
                        QCmd = ByteSwap(Dec2Hex(MemAdd + YY, 4)) & "04" & Mid(Mid(General.StripSpaces(Me.txtData18.Text), ii3, 8) & "00000000", 1, 8)
                        WritePort = True
                        CommQC(Qmode, AnsQC, QCmd, HexOut, WritePort)
                    End If
                    ii3 = ii3 + 8

                Next
            End If
            If Not General.StripSpaces(Me.txtData19.Text) = Line19Data Then

                ErrorText = New String("0", 8 - Len(Me.txtAddress19.Text))
                ErrorText = ErrorText & Me.txtAddress19.Text


                MemAdd = Hex2Dec(ErrorText, False)

                ii3 = 1
                For YY = 0 To 12 Step 4
                    If Not Mid(General.StripSpaces(Me.txtData19.Text), ii3, 8) = Mid(Line19Data, ii3, 8) Then

                        'Modify corresponding data address in HexOut and increment address
                        Qmode = "Poke"
                        QCmd = ByteSwap(Dec2Hex(MemAdd + YY, 4)) & "04" & Mid(Mid(General.StripSpaces(Me.txtData19.Text), ii3, 8) & "00000000", 1, 8)
                        WritePort = True
                        CommQC(Qmode, AnsQC, QCmd, HexOut, WritePort)
                    End If
                    ii3 = ii3 + 8

                Next
            End If
            ' Row 20 is the last row. If it finishes without an exception, the button re-enabling
            ' after the Try body is reached.
            If Not General.StripSpaces(Me.txtData20.Text) = Line20Data Then

                ErrorText = New String("0", 8 - Len(Me.txtAddress20.Text))
                ErrorText = ErrorText & Me.txtAddress20.Text


                MemAdd = Hex2Dec(ErrorText, False)

                ii3 = 1
                For YY = 0 To 12 Step 4
                    If Not Mid(General.StripSpaces(Me.txtData20.Text), ii3, 8) = Mid(Line20Data, ii3, 8) Then

                        'Modify corresponding data address in HexOut and increment address
                        Qmode = "Poke"
                        QCmd = ByteSwap(Dec2Hex(MemAdd + YY, 4)) & "04" & Mid(Mid(General.StripSpaces(Me.txtData20.Text), ii3, 8) & "00000000", 1, 8)
                        WritePort = True
                        CommQC(Qmode, AnsQC, QCmd, HexOut, WritePort)
                    End If
                    ii3 = ii3 + 8

                Next
            End If

            ' Reached only when nothing above threw. The Catch path re-enables these buttons
            ' itself before going to ErrorHandler.
            cmdDataSave.Enabled = True
            ButtonOpenFile.Enabled = True
        Catch ex As Exception
            ' These buttons are re-enabled here as well because the exception skips the
            ' re-enabling at the end of the Try body. Commands passed to CommQC before the
            ' exception are not undone, and no later row is looked at.
            cmdDataSave.Enabled = True
            ButtonOpenFile.Enabled = True
            ' Hands the exception to RadioComm.General.ErrorHandler with empty text and Nothing
            ' for the other two arguments. Nothing else in this handler runs after that call.
            RadioComm.General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
