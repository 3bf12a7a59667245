' Builds file-system requests for the FSAC command and requests for the INVM command from button
' clicks, and sends each one through CommP2K. The FSAC handler takes a subcommand code from the
' first four characters of ComboBoxFSAC and checks the inputs that subcommand needs. It then puts
' together a hex string in HexIn: the fixed prefix 0001, the code, attribute fields for some
' codes, and the Data TO Radio text (as typed, converted or counted). HexIn is passed to CommP2K
' and HexOut is shown in TextBoxFSACDataFromRadio. HexIn, HexOut, IntResponse and AnsP2K are not
' declared in these handlers, so they keep their values between clicks.
Partial Friend Class FormCommon_P2K_4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The first four characters of the selected item's text choose the FSAC branch and are also
    ''' the code written after the 0001 prefix. Each item's text must therefore begin with one of
    ''' the codes handled below.
    ''' </summary>
    Public WithEvents ComboBoxFSAC As System.Windows.Forms.ComboBox
    Public WithEvents TextBoxFSACDataFromRadio As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Depending on the subcommand, this text is appended unchanged as hex, converted from a name
    ''' to hex, or turned into a byte count.
    ''' </summary>
    Public WithEvents TextBoxFSACDataToRadio As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Only the first two characters of the selected item's text are sent as the INVM request data.
    ''' </summary>
    Public WithEvents ComboBoxINVM As System.Windows.Forms.ComboBox

    Private Sub ButtonFSAC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFSAC.Click
        Try

            ' Cleared before any validation, so an early exit leaves the box empty instead of
            ' showing the response to an earlier command.
            TextBoxFSACDataFromRadio.Text = ""
            ' SelectedIndex is -1 when no list item is selected, and that is rejected before any
            ' request is built.
            If ComboBoxFSAC.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for FSAC Command", MsgBoxStyle.Critical, "Error")
                Exit Sub
            Else
                ' Each branch writes HexIn as 0001, then the same four-character code matched
                ' here, then that subcommand's own data.
                Select Case Mid(ComboBoxFSAC.Text, 1, 4)

                    Case "0000" '*************************************OPEN
                        ' The name is checked first and then the four attribute combos in a fixed
                        ' order. The first missing input decides which message appears, and the
                        ' handler exits without sending.
                        If TextBoxFSACDataToRadio.Text = "" Then
                            IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OkOnly, "Enter File Name")
                            Exit Sub
                        End If
                        If ComboBoxFSACReserved.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Reserved field.", MsgBoxStyle.OkOnly, "Reserved Attributes?")
                            Exit Sub
                        End If
                        If ComboBoxFSACOwner.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Owner field.", MsgBoxStyle.OkOnly, "Owner Attributes?")
                            Exit Sub
                        End If
                        If ComboBoxFSACGroup.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Group field.", MsgBoxStyle.OkOnly, "Group Attributes?")
                            Exit Sub
                        End If
                        If ComboBoxFSACOther.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Other field.", MsgBoxStyle.OkOnly, "Other Attributes?")
                            Exit Sub
                        End If
                        ' Each attribute combo adds the first two characters of its text, in the
                        ' order Reserved, Owner, Group, Other. For example, items beginning 00,
                        ' 06, 04 and 04 add 00060404. The hex of the ASCII name follows, then 00
                        ' as a closing zero byte.
                        HexIn = "00010000" & Mid(ComboBoxFSACReserved.Text, 1, 2) & Mid(ComboBoxFSACOwner.Text, 1, 2) & Mid(ComboBoxFSACGroup.Text, 1, 2) & Mid(ComboBoxFSACOther.Text, 1, 2) & Ascii2Hex(TextBoxFSACDataToRadio.Text) & "00"

                    Case "0001" '*************************************READ
                        If TextBoxFSACDataToRadio.Text = "" Then
                            IntResponse = MsgBox("Enter number of Bytes to Read in Data TO Radio section.  The maximum amount of information that can be read from an open file in one call to READ is 1024 bytes. Subsequent READ calls will return the next 1024 bytes until the file is read out completely. This command will return a EOF error when all of the information has been read out of a file. Response data: 0x01 = File Not Open, 0x08 = EOF error.", MsgBoxStyle.OkOnly, "Enter Number of Bytes to Read")
                            Exit Sub
                        End If
                        ' Val reads the leading number in the text, so 512 gives 512 and text with
                        ' no leading digits gives 0. Dec2Hex is then called with a width of 4 for
                        ' the count.
                        HexIn = "00010001" & Dec2Hex(Val(TextBoxFSACDataToRadio.Text), 4)

                    Case "0002" '*************************************WRITE
                        If TextBoxFSACDataToRadio.Text = "" Then
                            IntResponse = MsgBox("Enter the Data to write to the phone in Data TO Radio section (HEX ONLY). The maximum amount of information that can be written to the phone in one call to Write is 1024 bytes. The first write to a newly open file will truncate it to zero length and overwrite it. Subsequent WRITE calls will append the new information to the end of the file. If a SEEK is preformed before the first write to an open file,the file will not be truncated to zero length but instead be overwritten at the current file position. Response Data: 0x01 = File not open.", MsgBoxStyle.OkOnly, "Enter Write Data")
                            Exit Sub
                        End If
                        ' The byte count is the number of hex characters divided by two. For
                        ' example, 0A0B0C has 6 characters, so a count of 3 goes to Dec2Hex, and
                        ' then the hex text itself is appended.
                        HexIn = "00010002" & Dec2Hex(Len(TextBoxFSACDataToRadio.Text) / 2, 4) & TextBoxFSACDataToRadio.Text

                    Case "0003" '*************************************SEEK
                        If TextBoxFSACDataToRadio.Text = "" Then
                            IntResponse = MsgBox("Enter Request Data and Size in Dat TO Radio Section. 5 Bytes total. Bytes 1-4 = Offset to move by. Byte 5 = Initial location of pointer in the file. Must be one of the following: 0x00 - Absolute offset position from the beginning of the file., 0x01 - Offset is added to the current position of the file., 0x02 - Offset is subtracted from the end position of file.", MsgBoxStyle.OkOnly, "Enter Request Data and Size")
                            Exit Sub
                        End If
                        ' The offset and origin are taken as hex that is already encoded and are
                        ' appended unchanged. The five bytes described in the prompt are ten hex
                        ' characters.
                        HexIn = "00010003" & TextBoxFSACDataToRadio.Text

                    Case "0004" '*************************************CLOSE
                        ' CLOSE sends only the prefix and code, so any text in the data box is
                        ' ignored.
                        HexIn = "00010004"

                    Case "0005" '*************************************DELETE
                        ' The confirmation comes before the name check, so the user is asked even
                        ' when no name has been entered yet. Only a No answer stops at this point.
                        DialogResult = MessageBox.Show("You have chosen to delete a file.  Are you sure you want to delete the chosen file?", "FSAC Delete File", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
                        If DialogResult = Windows.Forms.DialogResult.No Then
                            Exit Sub
                        End If
                        If TextBoxFSACDataToRadio.Text = "" Then
                            IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x01 = File Not Open", MsgBoxStyle.OkOnly, "Enter File Name")
                            Exit Sub
                        End If
                        ' Unlike OPEN, DELETE adds no attribute fields; the ASCII name follows the
                        ' code directly and ends with 00.
                        HexIn = "00010005" & Ascii2Hex(TextBoxFSACDataToRadio.Text) & "00"

                    Case "0007" '*************************************MKDIR
                        ' Wide-character form: the Ascii2UnicodeHex output ends with 0000 instead
                        ' of 00, and no attribute fields are added.
                        HexIn = "00010007" & Ascii2UnicodeHex(TextBoxFSACDataToRadio.Text) & "0000"

                    Case "0008" '*************************************OPENDIR
                        ' The data text is appended exactly as typed, with no check and no
                        ' terminator added.
                        HexIn = "00010008" & TextBoxFSACDataToRadio.Text

                    Case "000E" '*************************************ATTRIBUTES GET
                        If TextBoxFSACDataToRadio.Text = "" Then
                            IntResponse = MsgBox("Enter Path and Directory Name in Data TO Radio section.", MsgBoxStyle.OkOnly, "Enter Path and Directory Name")
                            Exit Sub
                        End If
                        ' The same four attribute checks as OPEN, in the same order, because this
                        ' branch appends the same four two-character fields before the name.
                        If ComboBoxFSACReserved.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Reserved field.", MsgBoxStyle.OkOnly, "Reserved Attributes?")
                            Exit Sub
                        End If
                        If ComboBoxFSACOwner.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Owner field.", MsgBoxStyle.OkOnly, "Owner Attributes?")
                            Exit Sub
                        End If
                        If ComboBoxFSACGroup.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Group field.", MsgBoxStyle.OkOnly, "Group Attributes?")
                            Exit Sub
                        End If
                        If ComboBoxFSACOther.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Other field.", MsgBoxStyle.OkOnly, "Other Attributes?")
                            Exit Sub
                        End If
                        HexIn = "0001000E" & Mid(ComboBoxFSACReserved.Text, 1, 2) & Mid(ComboBoxFSACOwner.Text, 1, 2) & Mid(ComboBoxFSACGroup.Text, 1, 2) & Mid(ComboBoxFSACOther.Text, 1, 2) & Ascii2Hex(TextBoxFSACDataToRadio.Text) & "00"

                    Case "000F" '*************************************RMDIR
                        If TextBoxFSACDataToRadio.Text = "" Then
                            IntResponse = MsgBox("Enter Path and Directory Name in Data TO Radio section.", MsgBoxStyle.OkOnly, "Enter Path and Directory Name")
                            Exit Sub
                        End If
                        ' Eight zero characters come right after the code, where the attribute
                        ' fields sit for OPEN, and the ASCII name follows with no trailing 00.
                        HexIn = "0001000F00000000" & Ascii2Hex(TextBoxFSACDataToRadio.Text)

                    Case "0012" '*************************************OPEN UNICODE
                        If TextBoxFSACDataToRadio.Text = "" Then
                            IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x00 = File Already Open", MsgBoxStyle.OkOnly, "Enter File Name")
                            Exit Sub
                        End If
                        If ComboBoxFSACReserved.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Reserved field.", MsgBoxStyle.OkOnly, "Reserved Attributes?")
                            Exit Sub
                        End If
                        If ComboBoxFSACOwner.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Owner field.", MsgBoxStyle.OkOnly, "Owner Attributes?")
                            Exit Sub
                        End If
                        If ComboBoxFSACGroup.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Group field.", MsgBoxStyle.OkOnly, "Group Attributes?")
                            Exit Sub
                        End If
                        If ComboBoxFSACOther.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Other field.", MsgBoxStyle.OkOnly, "Other Attributes?")
                            Exit Sub
                        End If
                        ' Same layout as OPEN, but the name is converted with Ascii2UnicodeHex and
                        ' ends with 0000.
                        HexIn = "00010012" & Mid(ComboBoxFSACReserved.Text, 1, 2) & Mid(ComboBoxFSACOwner.Text, 1, 2) & Mid(ComboBoxFSACGroup.Text, 1, 2) & Mid(ComboBoxFSACOther.Text, 1, 2) & Ascii2UnicodeHex(TextBoxFSACDataToRadio.Text) & "0000"

                    Case "0013" '*************************************DELETE UNICODE
                        DialogResult = MessageBox.Show("You have chosen to delete a file.  Are you sure you want to delete the chosen file?", "FSAC Delete File", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
                        If DialogResult = Windows.Forms.DialogResult.No Then
                            Exit Sub
                        End If
                        If TextBoxFSACDataToRadio.Text = "" Then
                            IntResponse = MsgBox("Enter File Name in Data TO Radio section. Only One File is allowed to be open at any one time. Response 0x01 = File Not Open", MsgBoxStyle.OkOnly, "Enter File Name")
                            Exit Sub
                        End If
                        ' As with DELETE, the confirmation comes first; the name is converted with
                        ' Ascii2UnicodeHex and ends with 0000.
                        HexIn = "00010013" & Ascii2UnicodeHex(TextBoxFSACDataToRadio.Text) & "0000"

                    Case "0014" '*************************************MKDIR UNICODE
                        If TextBoxFSACDataToRadio.Text = "" Then
                            IntResponse = MsgBox("Enter Path and Directory Name in Data TO Radio section.", MsgBoxStyle.OkOnly, "Enter Path and Directory Name")
                            Exit Sub
                        End If
                        If ComboBoxFSACReserved.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Reserved field.", MsgBoxStyle.OkOnly, "Reserved Attributes?")
                            Exit Sub
                        End If
                        If ComboBoxFSACOwner.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Owner field.", MsgBoxStyle.OkOnly, "Owner Attributes?")
                            Exit Sub
                        End If
                        If ComboBoxFSACGroup.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Group field.", MsgBoxStyle.OkOnly, "Group Attributes?")
                            Exit Sub
                        End If
                        If ComboBoxFSACOther.SelectedIndex = -1 Then
                            IntResponse = MsgBox("Must select file attributes for Other field.", MsgBoxStyle.OkOnly, "Other Attributes?")
                            Exit Sub
                        End If
                        ' The same attribute fields as OPEN UNICODE, placed before the directory
                        ' name in wide-character hex.
                        HexIn = "00010014" & Mid(ComboBoxFSACReserved.Text, 1, 2) & Mid(ComboBoxFSACOwner.Text, 1, 2) & Mid(ComboBoxFSACGroup.Text, 1, 2) & Mid(ComboBoxFSACOther.Text, 1, 2) & Ascii2UnicodeHex(TextBoxFSACDataToRadio.Text) & "0000"

                    Case "0015" '*************************************RMDIR UNICODE
                        If TextBoxFSACDataToRadio.Text = "" Then
                            IntResponse = MsgBox("Enter Path and Directory Name in Data TO Radio section.", MsgBoxStyle.OkOnly, "Enter Path and Directory Name")
                            Exit Sub
                        End If
                        ' Eight zero characters take the place of the attribute fields, as in the
                        ' ASCII RMDIR, but here the name ends with 0000.
                        HexIn = "0001001500000000" & Ascii2UnicodeHex(TextBoxFSACDataToRadio.Text) & "0000"

                    Case "0016" '*************************************LIST FILE SYS EVENTS
                        ' No data follows the code for this subcommand.
                        HexIn = "00010016"

                    Case "001A" '*************************************SETPHONE UNICODE
                        ' Twelve hex characters make six bytes, so 0102030405 (10 characters) is
                        ' rejected and 010203040506 is accepted. Longer text is appended
                        ' unchanged.
                        If Len(TextBoxFSACDataToRadio.Text) < 12 Then
                            IntResponse = MsgBox("This command needs at least 6 bytes of data.  Enter the Data to write to the phone in Data TO Radio section (HEX ONLY).", MsgBoxStyle.OkOnly, "Enter Data")
                            Exit Sub
                        End If
                        HexIn = "0001001A" & TextBoxFSACDataToRadio.Text

                End Select
                ' HexOut is emptied before the call, so if the call leaves it untouched, the box
                ' shows nothing instead of an earlier response.
                HexOut = ""
                ' AnsP2K and the final True are passed the same way for every FSAC subcommand;
                ' only HexIn changes from branch to branch.
                Call CommP2K("FSAC", AnsP2K, HexIn, HexOut, True)
                ' Whatever HexOut holds after the call is shown exactly as it is, with no
                ' decoding.
                TextBoxFSACDataFromRadio.Text = HexOut

            End If

        Catch ex As Exception
            ' Any exception raised while building or sending the request goes to ErrorHandler, and
            ' the response box keeps whatever it held at that moment.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub ButtonINVM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonINVM.Click
        Try

            ' Nothing is sent unless a list item is selected.
            If ComboBoxINVM.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for INVM", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' Unlike FSAC, an empty string is passed where FSAC passes HexOut, so no response is
            ' shown on the form.
            Call CommP2K("INVM", AnsP2K, Mid(ComboBoxINVM.Text, 1, 2), "", True)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub


End Class
