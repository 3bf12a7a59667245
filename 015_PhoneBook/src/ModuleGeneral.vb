''' <summary>
''' Reads, writes and clears a phone's phone book by sending hex-encoded AT commands through
''' CommP2K, and loads saved phone book files. Entries are shown in the main form's
''' DataGridPhoneBook or, when WriteToWindow is False, stored in PhoneBookArray. The standard path
''' queries locations with AT+MPBR in blocks of ten and decodes each reply with Parse_Phonebook into
''' per-block arrays. The enhanced path parses AT+MPBRE replies with Parse_EnhancedPhonebook into
''' the shared index, info, type, text and PhoneEntryAscii collections, which
''' DisplayEnhancedPhoneBook and WriteEnhancedPhoneBook read later. Each command routine sets the
''' module-wide HexIn, calls CommP2K, checks AnsP2K and parses HexOut before the next command
''' overwrites it, and most routines end with AT+MODE=0 under a short timeout before restoring
''' CmdTimeout. Failures are reported by message boxes or through ErrorHandler, which forwards
''' exceptions to the ERRORHANDLER object fetched from Engine.
''' </summary>
Module ModuleGeneral

    'Generic Object Initializations Needed at Minimum
    Public Sub InitializeObjects()

        ' ErrorHandler calls this again whenever ERR_HANDLER is still Nothing, so these Engine
        ' lookups can run more than once in a session. EMAILNOTIFIER is only passed on to the
        ' handler object and is not checked for Nothing in this module.
        Try

            'initialize pointer to Error Handler Object
            ERR_HANDLER = Engine.GetObjectReference("ERRORHANDLER")

            EMAILNOTIFIER = Engine.GetObjectReference("EMAILNOTIFIER")

        Catch Ex As Exception

            ' A failed lookup is reported only when ERR_HANDLER was already obtained. While it is
            ' still Nothing the exception is dropped without entering ErrorHandler, so a failing
            ' lookup cannot loop back into itself through ErrorHandler.
            If ERR_HANDLER IsNot Nothing Then ErrorHandler(Ex, "")

        End Try

    End Sub
    'Error Handler Function
    Public Function ErrorHandler(ByVal ex As System.Exception, Optional ByVal DataIn As Object = Nothing, Optional ByVal DataIn_2 As Object = Nothing, Optional ByVal Datain_3 As Object = Nothing) As Integer
        Try

            ' Lets an error raised before InitializeObjects ran still reach the handler object;
            ' the second test catches a lookup that failed again.
            If ERR_HANDLER Is Nothing Then InitializeObjects()
            If ERR_HANDLER Is Nothing Then
                'Error handler library not accessible we need to exit and print why
                Dim Response As DialogResult = MsgBox("Missing pointer to ERRORHANDLER object" & vbNewLine & " in ModuleGeneral.ErrorHandler function" & vbNewLine & vbNewLine & ex.Message, MsgBoxStyle.Critical, "ClassUtilities.ErrorHandler Function Error")
                ' Without the handler object the exception text is only shown in a message box,
                ' and 0 is returned to the caller.
                Return 0
            End If

            Dim Version As String = StripVersion()
            Dim retval As Integer = ERR_HANDLER.SetAppDetails("AppName=" & RunAs & ":PhoneBook|AppVersion=" & Version, "")
            retval = ERR_HANDLER.SetEmailNotificationState(EMAILNOTIFIER, "EmailState=ON", "")
            retval = ERR_HANDLER.ErrorHandler(ex, DataIn, DataIn_2, Datain_3)

            Return retval

        Catch HandlerEx As Exception

            ' If the handler object itself throws, the failure is shown in a message box and the
            ' function runs off its end, which returns the Integer default of 0.
            Dim Response As DialogResult = MsgBox("Error in ModuleGeneral.ErrorHandler function" & vbNewLine & vbNewLine & HandlerEx.Message, MsgBoxStyle.Critical, "ClassUtilities.ErrorHandler Function Error")

        End Try

    End Function

    ''' <summary>
    ''' Reads the selected standard phone book in blocks of up to ten locations and stores each
    ''' entry either in the form grid (WriteToWindow) or in PhoneBookArray. Completed is set to 1
    ''' only when the block loop ran past the last location, so a Stop press or an early exit leaves
    ''' the caller's value unchanged. A failed command shows a message box and leaves at once,
    ''' skipping the closing AT+MODE=0 step.
    ''' </summary>
    Public Sub ReadPhoneBook(ByRef Completed As Integer)

        Try

            Dim Start1 As Integer
            Dim Start2 As Integer
            Dim [Stop] As Integer
            Dim Decimal_Vaue As Integer
            Dim EntryLoc() As Integer
            Dim EntryName() As String
            Dim EntryNumber() As String
            Dim EntryType() As String

            ' In grid mode the progress bar counts from 1 because row Ex is shown as value Ex+1;
            ' array mode only resets Minimum.
            If WriteToWindow Then
                FormMainPtr.prgPhoneBook.Minimum = 1
                FormMainPtr.prgPhoneBook.Value = 1
            Else
                FormMainPtr.prgPhoneBook.Minimum = 0
            End If

            'Echo Off
            HexIn = "415445300D0A" 'ATE0

            ' CommP2K writes the reply into the shared HexOut and the status into AnsP2K. This
            ' routine accepts only TCSuccess_DataP2K, so a success without data is treated as a
            ' failure and ends the read.
            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("ATE0 failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            'Manufacturer Specific Command Test
            HexIn = "41542B435042533D3F0D0A" 'AT+CPBS=?

            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("AT+CPBS=? failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            If WriteToWindow Then
                ' The SIM check searches the raw hex reply of AT+CPBS=? for the pairs 534D, the
                ' same pairs that appear in the SIM selection command below. With the SIM option
                ' on and no match, the read stops before any storage is selected.
                If FormMainPtr.optPhoneBookSIM.Checked = True And InStr(1, HexOut, "534D", CompareMethod.Binary) = 0 Then
                    'this phone does not support the SIM card
                    IntResponse = CInt(MsgBox("SIM type phone book selected.  This phone does not support a SIM card.", MsgBoxStyle.Critical, "Error"))
                    Exit Sub
                End If
            End If

            ' Picks the storage selection command: grid mode follows the form's option buttons and
            ' array mode follows PhoneSim. For phone storage the first string is used when the
            ' reply contains 4D45, otherwise the second. If no option applies, HexIn still holds
            ' the AT+CPBS=? query, and that query is what gets resent.
            If WriteToWindow Then
                If FormMainPtr.optPhoneBookPhone.Checked = True Then
                    If InStr(1, HexOut, "4D45", CompareMethod.Binary) > 0 Then
                        'this phone supports the phone config
                        HexIn = "41542B435042533D224D45220D0A"
                    Else
                        'this phone only suports the AD phone config
                        HexIn = "41542B435042533D224144220D0A"
                    End If
                End If

                If FormMainPtr.optPhoneBookSIM.Checked = True Then
                    HexIn = "41542B435042533D22534D220D0A"
                End If

            Else
                If PhoneSim = "PHONE" Then
                    If InStr(1, HexOut, "4D45", CompareMethod.Binary) > 0 Then
                        'this phone supports the phone config
                        HexIn = "41542B435042533D224D45220D0A"
                    Else
                        'this phone only suports the AD phone config
                        HexIn = "41542B435042533D224144220D0A"
                    End If
                End If

                If PhoneSim = "SIM" Then
                    HexIn = "41542B435042533D22534D220D0A"
                End If

            End If

            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("AT+CPBS=phonebooktype failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            'Set the character browse type
            HexIn = "41542B435343533D2255435332220D0A" 'AT+CSCS="UCS2"

            ' The remaining set-up commands must succeed in this order before the range query.
            ' AT+CSCS selects the UCS2 set that the name decoding in Parse_Phonebook relies on,
            ' which reads four hex digits per character.
            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("AT+CSCS=UCS2 failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            'Last Character Location
            HexIn = "41542B4D4150560D0A" 'AT+MAPV

            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("AT+MAPV failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            'Start and Stop Record Locations if Supported
            HexIn = "41542B4D5042523D3F0D0A" 'AT+MPBR=?

            ' From here until the range is parsed, HexOut must still hold this AT+MPBR=? reply, so
            ' no other command may be sent in between.
            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("AT+MPBR=? failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            'Find the minimum memory allocation for the selected phonebook
            Start1 = InStr(1, HexOut, "3A", CompareMethod.Binary)
            ' The positions are of hex pairs in the raw reply: the low bound's digits lie between
            ' the first 3A and 2D pairs, and the high bound's between that 2D and the first 2C.
            ' For a reply fragment "3A312D3230302C", Start1 is 1, Stop is 5 and Start2 is 13. The
            ' slices are "31" and "323030", which decode to the bounds 1 and 200.
            [Stop] = InStr(1, HexOut, "2D", CompareMethod.Binary)
            Start2 = InStr(1, HexOut, "2C", CompareMethod.Binary)

            'Retrieve the starting locations for reading.

            Dim Temp As String

            Try
                ' Mid throws on a negative length, which is how a reply without the needed markers
                ' is caught. For example, when no 2D pair is found, Stop is 0 and the computed
                ' length is below zero.
                Temp = Mid(HexOut, Start1 + 2, [Stop] - Start1 - 2)
            Catch
                'An error occurred on the Mid() command, exit this procedure.
                IntResponse = CInt(MsgBox("Failed to parse AT+MPBR=? response.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End Try

            Dim CharData As String = ""
            Dim Index1 As Integer

            For Index1 = 1 To CInt(Len(Temp) / 2)
                ' Two hex digits become one character. The "&" suffix makes Val read the text as a
                ' hex Long literal, so "&H31&" is 49 and Chr(49) is "1".
                Decimal_Vaue = CInt(Val("&H" & Mid(Temp, Index1 * 2 - 1, 2) & "&"))
                CharData = CharData & Chr(Decimal_Vaue)
            Next

            ' Val reads leading digits and ignores what follows, so trailing text in the slice is
            ' dropped and an empty slice gives 0.
            Start1 = CInt(Val(CharData))

            Try
                ' The high bound is decoded the same way. A missing 2C pair leaves Start2 at 0,
                ' which makes the length negative and lands in the Catch.
                Temp = Mid(HexOut, [Stop] + 2, Start2 - [Stop] - 2)
            Catch
                'An error occurred on the Mid() command, exit this procedure.
                IntResponse = CInt(MsgBox("Failed to parse AT+MPBR=? response.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End Try

            CharData = ""

            For Index1 = 1 To CInt(Len(Temp) / 2)
                Decimal_Vaue = CInt(Val("&H" & Mid(Temp, Index1 * 2 - 1, 2) & "&"))
                CharData = CharData & Chr(Decimal_Vaue)
            Next

            [Stop] = CInt(Val(CharData))

            'Parse the type of phone book this represents (our information not really needed)
            Start2 = InStr(Start2 + 1, HexOut, "2C", CompareMethod.Binary)
            ' After two more 2C searches, Start2 sits on the third 2C pair of the reply. The
            ' single hex pair after it becomes Location_Type, a one-character string that
            ' Parse_Phonebook compares with "6" when naming type 36 entries.
            Start2 = InStr(Start2 + 1, HexOut, "2C", CompareMethod.Binary)
            Temp = Mid(HexOut, Start2 + 2, 2)
            Dim Location_Type As String = Hex2Ascii(Temp) 'aug16,2006
            Dim EntryIndex As Integer
            Dim Offset1 As Integer
            Dim Offset2 As Integer
            Dim CharPos As Integer

            If WriteToWindow Then
                ' Grid mode sizes the table for the whole range at once. Bounds 1 and 200 give 200
                ' blank rows numbered 1 to 200, which are then filled from row 0 by Ex.
                FormMainPtr.NumberofRows = [Stop] - Start1 + 1
                FormMainPtr.prgPhoneBook.Maximum = FormMainPtr.NumberofRows
                FormMainPtr.DataGridPhoneBook.DataSource = CreateDataSource(FormMainPtr.NumberofRows)
                FormMainPtr.prgPhoneBook.Value = 1
                FormMainPtr.prgPhoneBook.Visible = True
            End If

            ' Ex counts entries stored over all blocks and is the grid row or PhoneBookArray
            ' column for the next entry; it is not reset per block.
            Dim Ex As Integer = 0 'jan18,2007

            'Start reading the phonebook
            For Offset1 = Start1 To [Stop] Step 10

                ' Offset1 steps through Start1, Start1+10 and so on. DoEvents keeps the form
                ' responsive, so the Stop button can set StopPressed while the read runs.
                FormMainPtr.Label1.Text = "Reading location " & CStr(Offset1) & " of " & CStr([Stop])
                Application.DoEvents()

                Temp = Str(Offset1)

                ' Str puts a leading space before a non-negative number and Mid removes it, so
                ' Str(21) = " 21" becomes "21".
                Temp = Mid(Temp, 2)

                ' Offset2 is the block's first location as a number; it sizes the entry arrays and
                ' appears in the failure message.
                Offset2 = CInt(Val(Offset1))

                Dim LocIn As String = ""

                ' Each decimal digit becomes the hex of its character code, so location 21 is sent
                ' as "3231". The Val/CStr round trip leaves a single digit unchanged.
                For CharPos = 1 To Len(Temp)
                    'Convert to character string
                    LocIn = LocIn & Hex(Asc(CStr(Val(Mid(Temp, CharPos, 1)))))
                Next CharPos

                ' A block ends nine past its start or at Stop, whichever is lower. For bounds 1
                ' and 25 the blocks are 1-10, 11-20 and 21-25.
                If Offset1 + 9 > [Stop] Then
                    Temp = Str([Stop])
                Else
                    Temp = Str(Offset1 + 9)
                End If

                Dim Offset3 As Integer = CInt(Val(Temp))
                Temp = Mid(Temp, 2)

                Dim LocIn2 As String = ""
                For CharPos = 1 To Len(Temp)
                    'Convert to character string
                    LocIn2 = LocIn2 & Hex(Asc(CStr(Val(Mid(Temp, CharPos, 1)))))
                Next CharPos

                ' The prefix is the AT+MPBR=? command's hex without its last three pairs. It is
                ' followed by the two encoded bounds joined by the 2C pair and by the 0D0A pair
                ' that ends every command here. Block 21-25 appends "3231", "2C", "3235".
                HexIn = "41542B4D5042523D" & LocIn & "2C" & LocIn2 & "0D0A"

                CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

                If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                    IntResponse = CInt(MsgBox("AT+MPBR=" & CStr(Offset2) & "," & CStr(Offset3) & " failed.", MsgBoxStyle.Critical, "Error"))
                    Exit Sub
                End If

                ' The arrays are sized Offset3-Offset2+1 but filled from index 1, leaving slot 0
                ' unused. For block 21-25 they have indices 0 to 5.
                ReDim EntryLoc(Offset3 - Offset2 + 1) 'jan18,2007

                For EntryIndex = 1 To Offset3 - Offset2 + 1
                    ' EntryLoc(k) is the k-th location of the block, 21 to 25 for k from 1 to 5,
                    ' and it is the value Parse_Phonebook matches each record against.
                    EntryLoc(EntryIndex) = Offset2 - 1 + EntryIndex 'we need the entry locations
                Next

                ReDim EntryName(Offset3 - Offset2 + 1) 'jan18,2007
                ReDim EntryNumber(Offset3 - Offset2 + 1) 'jan18,2007
                ReDim EntryType(Offset3 - Offset2 + 1) 'jan18,2007

                ' Parse_Phonebook takes HexOut ByRef and cuts it while parsing, so the shared
                ' HexOut is shortened after this call. Slots with no matching record keep the
                ' value the ReDim gave them.
                Parse_Phonebook(EntryLoc, EntryName, EntryNumber, EntryType, HexOut, Location_Type) 'aug16,2006

                If Not WriteToWindow Then
                    ' ReDim Preserve can only change the last dimension, which is why entries are
                    ' columns of PhoneBookArray. The new upper bound Ex+(Offset3-Offset2) is
                    ' exactly the last column this block fills.
                    ReDim Preserve PhoneBookArray(4, Ex + (Offset3 - Offset2))
                End If

                For EntryIndex = 1 To Offset3 - Offset2 + 1
                    'jan18,2007
                    If WriteToWindow Then
                        ' Row Ex is made current and filled cell by cell. The progress value Ex+1
                        ' reaches NumberofRows at the last location of the range.
                        FormMainPtr.prgPhoneBook.Value = Ex + 1
                        FormMainPtr.DataGridPhoneBook.CurrentRowIndex = Ex
                        FormMainPtr.DataGridPhoneBook(Ex, 0) = CStr(EntryLoc(EntryIndex))
                        FormMainPtr.DataGridPhoneBook(Ex, 1) = EntryName(EntryIndex)
                        FormMainPtr.DataGridPhoneBook(Ex, 2) = EntryNumber(EntryIndex)
                        FormMainPtr.DataGridPhoneBook(Ex, 3) = EntryType(EntryIndex)

                    Else

                        PhoneBookArray(0, Ex) = CStr(EntryLoc(EntryIndex))
                        PhoneBookArray(1, Ex) = EntryName(EntryIndex)
                        PhoneBookArray(2, Ex) = EntryNumber(EntryIndex)
                        PhoneBookArray(3, Ex) = EntryType(EntryIndex)

                    End If
                    Ex = Ex + 1
                Next

                ' The per-block arrays are released here and re-created by the next block's ReDim.
                Erase EntryName, EntryNumber, EntryType

                ' StopPressed is checked only after a whole block has been stored, so a stop never
                ' leaves a block half written.
                If StopPressed Then Exit For 'SaveStartup

            Next Offset1

            ' After a normal finish the loop variable is one step past Stop (31 for bounds 1 and
            ' 25), so Completed becomes 1. After Exit For it is still at most Stop.
            If Offset1 > [Stop] Then Completed = 1
            'SaveStartup

            'jan18,2007

            AnsGeneral = CommP2KPtr.SetCmdTimeout(5)

            'Set to Message Mode after reading the phone book(This mode won't timeout)
            HexIn = "41542B4D4F44453D300D0A" 'AT+MODE=0
            ' Message mode is sent under the timeout of 5 set just before. CmdTimeout is restored
            ' only when this command succeeds; a failure exits with the short timeout still in
            ' place.
            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("AT+MODE=0 failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)

            FormMainPtr.Label1.Text = ""
            Application.DoEvents()

            Exit Sub
        Catch Ex1 As Exception

            ErrorHandler(Ex1, "")

        End Try

    End Sub
    ''' <summary>
    ''' Copies the enhanced entries held in the index, text, info and type collections, read from 1
    ''' to info.Count, into the grid or into PhoneBookArray, and turns each numeric type into a
    ''' label. Those collections are filled by Parse_EnhancedPhonebook or LoadPhoneBook in the same
    ''' order under the same "location:type" key, so one Index2 addresses the same entry in all of
    ''' them.
    ''' </summary>
    Private Sub DisplayEnhancedPhoneBook()

        Dim Index2 As Integer

        Try

            Dim Temp2 As String = ""
            ' One grid row per entry: the table is rebuilt with info.Count blank rows. Maximum is
            ' one more than that because Value is set to the row plus one.
            FormMainPtr.NumberofRows = info.Count
            FormMainPtr.prgPhoneBook.Maximum = info.Count + 1 'jan18,2007
            FormMainPtr.DataGridPhoneBook.DataSource = CreateDataSource(FormMainPtr.NumberofRows)
            Dim LocationinDatagrid As Integer = 0
            Dim Temp As String

            For Index2 = 1 To info.Count
                Temp = Split(CStr(index(Index2)), ":")(0)
                ' Parse holds the stored comma-separated line for this entry; only its field 3 is
                ' read, and only in the CDMA type 9 case.
                Dim Parse() As String = Split(CStr(PhoneEntryAscii(Index2)), ",") 'phoneEntryAscii

                ' The labels depend on PhoneBands, which ReadEnhancedPhoneBook sets from the
                ' AT+CGMM reply and LoadPhoneBook sets from the file. The CDMA table and the
                ' default table name some numbers differently; for example, 4 is "Mobile+DC" under
                ' CDMA but "Fax" otherwise. CInt throws on a non-numeric type, which ends the
                ' display through the Catch.
                Select Case PhoneBands
                    Case "CDMA"
                        Select Case CInt(type(Index2))

                            Case 0
                                Temp2 = "Work"

                            Case 1
                                Temp2 = "Home"

                            Case 3
                                Temp2 = "Mobile"

                            Case 4
                                Temp2 = "Mobile+DC"

                            Case 5
                                Temp2 = "Fax"

                            Case 6
                                Temp2 = "Pager"

                            Case 8
                                Temp2 = "E-Mail"

                            Case 9
                                ' A field 3 equal to "128" marks a group; anything else is "DC". A
                                ' stored line with fewer than four fields throws here.
                                If Parse(3) = "128" Then
                                    Temp2 = "GROUP"
                                Else
                                    Temp2 = "DC"
                                End If

                            Case 10
                                Temp2 = "GROUP"

                            Case 16
                                Temp2 = "Other"

                            Case 19
                                Temp2 = "E-Mail"

                            Case 20
                                Temp2 = "Address"

                            Case 23
                                Temp2 = "Web Address"

                            Case Else
                                ' Numbers without a case show their raw type text, so type 7 is
                                ' shown as "Entry Type: 7".
                                Temp2 = "Entry Type: " & type(Index2) 'mar30,2007
                        End Select
                    Case Else
                        Select Case CInt(type(Index2))
                            Case 0
                                Temp2 = "Work"

                            Case 1
                                Temp2 = "Home"

                            Case 3
                                Temp2 = "Mobile"

                            Case 4
                                Temp2 = "Fax"

                            Case 5
                                Temp2 = "Pager"

                            Case 8
                                Temp2 = "E-Mail"

                            Case 11
                                Temp2 = "Other"

                            Case 12
                                Temp2 = "Personal E-Mail"

                            Case 13
                                Temp2 = "Work E-Mail"

                            Case 14
                                Temp2 = "Other E-Mail"

                            Case 15
                                Temp2 = "Home Address"

                            Case 16
                                Temp2 = "Work Address"

                            Case 17
                                Temp2 = "Other Address"

                            Case 18
                                Temp2 = "Web Address"

                            Case 20
                                Temp2 = "Address"

                            Case Else
                                Temp2 = "Entry Type: " & type(Index2) 'mar30,2007
                        End Select
                End Select

                If WriteToWindow Then
                    FormMainPtr.prgPhoneBook.Value = LocationinDatagrid + 1
                    'jan18,2007
                    FormMainPtr.DataGridPhoneBook.CurrentRowIndex = LocationinDatagrid
                    ' Keys have the form location:type, so key "12:3" puts only "12" in the
                    ' location column.
                    FormMainPtr.DataGridPhoneBook(LocationinDatagrid, 0) = Split(CStr(index(Index2)), ":")(0)
                    FormMainPtr.DataGridPhoneBook(LocationinDatagrid, 1) = text(Index2)
                    FormMainPtr.DataGridPhoneBook(LocationinDatagrid, 2) = info(Index2)
                    FormMainPtr.DataGridPhoneBook(LocationinDatagrid, 3) = Temp2
                Else

                    ' Array mode writes into PhoneBookArray without resizing it, so it must
                    ' already have at least info.Count columns.
                    PhoneBookArray(0, LocationinDatagrid) = Split(CStr(index.Item(Index2)), ":")(0)
                    PhoneBookArray(1, LocationinDatagrid) = CStr(text.Item(Index2))
                    PhoneBookArray(2, LocationinDatagrid) = CStr(info.Item(Index2))
                    PhoneBookArray(3, LocationinDatagrid) = Temp2
                End If

                LocationinDatagrid = LocationinDatagrid + 1

            Next Index2

            'jan18,2007

        Catch Ex As Exception

            Dim SupportData As String = ""
            ' The support text records the loop position and that entry's number, separated by
            ' Chr(219) as in this module's other support strings.
            SupportData = String.Format("Xx= {1}{0}Y= {2}", Chr(219), Index2, info.Item(Index2))
            ErrorHandler(Ex, SupportData)

        End Try

    End Sub

    ''' <summary>
    ''' Reads the enhanced phone book in ten-location AT+MPBRE blocks. Each block's records go
    ''' through Parse_EnhancedPhonebook into the shared collections, and DisplayEnhancedPhoneBook
    ''' shows them all once the loop ends. Message mode is restored in Finally, so it is attempted
    ''' after exceptions and early exits too. The AT+CGMM reply also sets PhoneBands and PhoneModel.
    ''' </summary>
    Public Sub ReadEnhancedPhoneBook(ByRef Completed As Integer)
        Dim Start1 As Integer = 0
        Dim [Stop] As Integer = 0
        Dim Start2 As Integer
        Dim End1 As Integer
        Dim LocIn As String
        Dim LocIn2 As String
        Dim Offset1 As Integer
        Dim Offset2 As Integer
        Dim Offset3 As Integer
        Dim Ex As Short
        Dim Temp As String

        Try

            If WriteToWindow Then
                FormMainPtr.prgPhoneBook.Minimum = 1
                FormMainPtr.prgPhoneBook.Value = 1
            Else
                FormMainPtr.prgPhoneBook.Minimum = 0
            End If

            'Echo Off
            HexIn = "415445300D0A" 'ATE0

            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("ATE0 failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            'Check for Enhanced Phonebook Support (switch Catagory).
            HexIn = "41542B43474D4D0D0A" 'AT+CGMM

            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("AT+CGMR failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            ' The AT+CGMM reply is decoded to text and cut after "+CGMM: " and at the first line
            ' break, then split on commas. A reply without that marker makes the (1) index throw,
            ' which goes to the Catch and then to Finally.
            Dim DataIn As String = Split(Hex2Ascii(HexOut), "+CGMM: ")(1)
            DataIn = Split(DataIn, vbCrLf)(0)
            Dim DataIn2() As String = Split(DataIn, ",") 'aug15,2006

            ' Only the first field is checked; when it holds neither GSM nor CDMA, PhoneBands
            ' keeps its previous value.
            If InStr(DataIn2(0), "GSM") <> 0 Then
                PhoneBands = "GSM"
            ElseIf InStr(DataIn2(0), "CDMA") <> 0 Then
                PhoneBands = "CDMA"
            End If

            For Ex = 0 To DataIn2.GetUpperBound(0)
                ' Takes the first field containing MODEL. Surrounding quotes are stripped only
                ' when the first character is a quote, and the text after the first "=" is used,
                ' so "MODEL=ABC" gives "ABC".
                If InStr(DataIn2(Ex), "MODEL") <> 0 Then 'requires firmware v5.21 or higher
                    If Mid(DataIn2(Ex), 1, 1) = ChrW(34) Then DataIn2(Ex) = Mid(DataIn2(Ex), 2, Len(DataIn2(Ex)) - 2)
                    PhoneModel = Split(DataIn2(Ex), "=")(1) 'jan18,2007

                    FormMainPtr.TextBoxModel.Text = PhoneModel
                    Application.DoEvents()

                    Exit For
                End If
            Next

            'Manufacturer Specific Command Test
            HexIn = "41542B435042533D3F0D0A" 'AT+CPBS=?

            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("AT+CPBS=? failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            ' The SIM check and storage selection repeat ReadPhoneBook's logic, including
            ' resending the AT+CPBS=? query when no option applies.
            If WriteToWindow Then
                If FormMainPtr.optPhoneBookSIM.Checked = True And InStr(1, HexOut, "534D", CompareMethod.Binary) = 0 Then
                    'this phone does not support the SIM card
                    IntResponse = CInt(MsgBox("SIM type phone book selected.  This phone does not support a SIM card.", MsgBoxStyle.Critical, "Error"))
                    Exit Sub
                End If
            End If

            If WriteToWindow Then

                If FormMainPtr.optPhoneBookPhone.Checked = True Then
                    If InStr(1, HexOut, "4D45", CompareMethod.Binary) > 0 Then
                        'this phone supports the phone config
                        HexIn = "41542B435042533D224D45220D0A"
                    Else
                        'this phone only suports the AD phone config
                        HexIn = "41542B435042533D224144220D0A"
                    End If
                End If

                If FormMainPtr.optPhoneBookSIM.Checked = True Then
                    HexIn = "41542B435042533D22534D220D0A"
                End If
            Else
                If PhoneSim = "PHONE" Then
                    If InStr(1, HexOut, "4D45", CompareMethod.Binary) > 0 Then
                        'this phone supports the phone config
                        HexIn = "41542B435042533D224D45220D0A"
                    Else
                        'this phone only suports the AD phone config
                        HexIn = "41542B435042533D224144220D0A"
                    End If
                End If

                If PhoneSim = "SIM" Then
                    HexIn = "41542B435042533D22534D220D0A"
                End If

            End If

            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("AT+CPBS=phonebooktype failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            'Set the character browse type
            HexIn = "41542B435343533D2255435332220D0A" 'AT+CSCS="UCS2"

            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("AT+CSCS=UCS2 failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            'Last Character Location
            HexIn = "41542B4D4150560D0A" 'AT+MAPV

            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("AT+MAPV failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            'Start and Stop Record Locations if Supported
            HexIn = "41542B4D504252453D3F0D0A" 'AT+MPBRE=?

            ' AT+MPBRE=? is the enhanced range query. Its reply is decoded to text before parsing,
            ' unlike the hex searching done in ReadPhoneBook.
            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("AT+MPBRE=? failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If
            ' Only the text after "+MPBRE: " is used. A reply without it makes the index throw,
            ' which reaches the Catch and still runs Finally.
            DataIn = Split(Hex2Ascii(HexOut), "+MPBRE: ")(1) 'aug15,2006
            Start2 = InStr(1, DataIn, "-", CompareMethod.Binary) 'aug16,2006
            End1 = InStr(1, DataIn, ",", CompareMethod.Binary) 'aug16,2006

            Try 'aug16,2006
                ' Both values are read as decimal, and the first
                ' character is skipped. Example: for "(1-500),..." Start2 is 3 and End1 is 8, so
                ' Start1 = 1 and Stop = 500; the length 8 - 3 - 2 = 3 leaves out the character
                ' before the comma.
                Start1 = CInt(Val(Mid(DataIn, 2, Start2 - 2)))
            Catch
                'An error occurred on the Mid() command, exit this procedure.
                IntResponse = CInt(MsgBox("Failed to parse AT+MPBRE=? response.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End Try

            Try 'aug16,2006
                [Stop] = CInt(Val(Mid(DataIn, Start2 + 1, End1 - Start2 - 2)))
            Catch
                'An error occurred on the Mid() command, exit this procedure.
                IntResponse = CInt(MsgBox("Failed to parse AT+MPBRE=? response.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End Try

            'aug16,2006
            Dim TotalLines As String = Split(DataIn, ",")(4)

            If WriteToWindow Then
                FormMainPtr.NumberofRows = [Stop] - Start1 + 1
                ' Maximum is the high bound rather than the row count, because the loop sets Value
                ' to the first location of each block.
                FormMainPtr.prgPhoneBook.Maximum = [Stop]
                FormMainPtr.DataGridPhoneBook.DataSource = CreateDataSource(FormMainPtr.NumberofRows)
                FormMainPtr.prgPhoneBook.Value = 1
                FormMainPtr.prgPhoneBook.Visible = True
            End If

            Ex = 0
            ' All shared collections are emptied before the first block, so entries from an
            ' earlier read or file load are not mixed in, and keys only need to be unique within
            ' this read.
            ClearCollections()

            For Offset1 = Start1 To [Stop] Step 10 'jan18,2007
                ' Same ten-location blocks and digit encoding as ReadPhoneBook. Start2 is reused
                ' as the digit counter because its range value is no longer needed.
                FormMainPtr.Label1.Text = "Reading location " & CStr(Offset1) & " of " & CStr([Stop])
                Application.DoEvents()

                Temp = Str(Offset1)
                Temp = Mid(Temp, 2)
                Offset2 = CInt(Val(Offset1))
                LocIn = ""

                For Start2 = 1 To Len(Temp)
                    LocIn = LocIn & Hex(Asc(CStr(Val(Mid(Temp, Start2, 1)))))
                Next Start2

                If Offset1 + 9 > [Stop] Then
                    Temp = Str([Stop])
                Else
                    Temp = Str(Offset1 + 9)
                End If

                Offset3 = CInt(Val(Temp))
                Temp = Mid(Temp, 2)
                LocIn2 = "" 'clear string 'aug11,2006

                For Start2 = 1 To Len(Temp)
                    'Convert to character string
                    LocIn2 = LocIn2 & Hex(Asc(CStr(Val(Mid(Temp, Start2, 1)))))
                Next Start2

                ' The prefix is the AT+MPBRE=? query's hex without its last three pairs, followed
                ' by the encoded bounds and the 0D0A ending. A reply equal to the single fixed
                ' string tested just below is not parsed.
                HexIn = "41542B4D504252453D" & LocIn & "2C" & LocIn2 & "0D0A"
                CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

                If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                    IntResponse = CInt(MsgBox("AT+MPBRE=" & CStr(Offset2) & "," & CStr(Offset3) & " failed.", MsgBoxStyle.Critical, "Error"))
                    Exit Sub
                End If

                'jan18,2007
                If HexOut <> "0D0A4F4B0D0A" Then Parse_EnhancedPhonebook(HexOut)

                ' Progress shows the first location of the block just read, never below the
                ' Minimum of 1.
                If WriteToWindow Then FormMainPtr.prgPhoneBook.Value = Math.Max(1, Offset1)

                If StopPressed Then Exit For 'SaveStartup

            Next Offset1

            ' DisplayEnhancedPhoneBook runs even after a Stop press, so a partial read is still
            ' shown; only Completed tells the caller whether the whole range was read.
            If Offset1 > [Stop] Then Completed = 1
            DisplayEnhancedPhoneBook() 'jan18,2007

            FormMainPtr.Label1.Text = ""
            Application.DoEvents()

        Catch Ex1 As Exception

            Dim SupportData As String = ""
            ' The support text records the parsed bounds, separated by Chr(219).
            SupportData = String.Format("StartNum= {1}{0}StopNum= {2}", Chr(219), Start1, [Stop])
            ErrorHandler(Ex1, SupportData)

        Finally
            'Set to Message Mode after reading the phone book(This mode won't timeout)
            AnsGeneral = CommP2KPtr.SetCmdTimeout(5)
            ' Finally runs after a normal end, an Exit Sub or an exception, so message mode is
            ' attempted on every path with the short timeout set just before. A failure here is
            ' only reported, and CmdTimeout is restored in every case.
            HexIn = "41542B4D4F44453D300D0A" 'AT+MODE=0

            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("AT+MODE=0 failed.", MsgBoxStyle.Critical, "Error"))
            End If

            AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)

        End Try

    End Sub
    ''' <summary>
    ''' Writes grid rows of a standard phone book to consecutive phone locations, starting at the
    ''' low bound from AT+MPBR=?, with one write command per location. Row Index5 goes to location
    ''' Start1+Index5. Rows beyond the phone's capacity are skipped after a warning. Rows whose
    ''' three fields are all empty are skipped when WriteOption is 0 and otherwise sent as a
    ''' location-only command.
    ''' </summary>
    Public Sub WritePhoneBook(ByRef WriteOption As Short)

        Dim Start1 As Integer
        Dim Start2 As Integer
        Dim [Stop] As Integer
        Dim Name As String
        Dim Temp As String
        Dim NumberString As String
        Dim TypeString As String
        Dim TypeValue As String
        Dim Offset As Integer
        Dim Location As Integer
        Dim Ex As Integer
        Dim NumberofLocations As Integer

        'choose the phone book.
        '-----------

        Try

            ' TypeValue starts empty and is not reset inside the loop, so a row whose type text
            ' matches no case below is sent with the previous row's code. AT+MODE=2 is sent first,
            ' before the set-up shared with the readers.
            TypeValue = ""
            'Change to Test Message Mode
            HexIn = "41542B4D4F44453D320D0A" 'AT+MODE=2
            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("AT+MODE=2 failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            'Echo Off
            HexIn = "415445300D0A" 'ATE0
            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("ATE0 failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            'Manufacturer Specific Command Test
            HexIn = "41542B435042533D3F0D0A" 'AT+CPBS=?
            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("AT+CPBS? failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            ' Besides the status, the decoded reply text is checked for "ERROR", which stops the
            ' write before any storage is selected.
            If InStr(Hex2Ascii(HexOut), "ERROR") <> 0 Then
                IntResponse = CInt(MsgBox("AT+CPBS? failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            ' The storage choice comes only from the form's options here; with neither checked,
            ' the AT+CPBS=? query is resent.
            If FormMainPtr.optPhoneBookPhone.Checked = True Then
                If InStr(1, HexOut, "4D45", CompareMethod.Binary) > 0 Then 'this phone supports the phone config
                    HexIn = "41542B435042533D224D45220D0A"
                Else 'this phone only suports the AD phone config
                    HexIn = "41542B435042533D224144220D0A"
                End If
            End If

            If FormMainPtr.optPhoneBookSIM.Checked = True Then
                HexIn = "41542B435042533D22534D220D0A"
            End If

            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("AT+CPBS=phonebooktype failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            'Set the character browse type
            HexIn = "41542B435343533D2255435332220D0A" 'AT+CSCS="UCS2"

            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("AT+CSCS=UCS2 failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            'Last Character Location
            HexIn = "41542B4D4150560D0A" 'AT+MAPV
            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("AT+MAPV failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            'Start and Stop Record Locations if Supported
            HexIn = "41542B4D5042523D3F0D0A" 'AT+MPBR=?
            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("AT+MPBR=? failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            'Find the minimum memory allocation for the selected phonebook
            Start1 = InStr(1, HexOut, "3A", CompareMethod.Binary)
            ' The range is parsed exactly as in ReadPhoneBook; the worked example there applies.
            [Stop] = InStr(1, HexOut, "2D", CompareMethod.Binary)
            Start2 = InStr(1, HexOut, "2C", CompareMethod.Binary)

            'Retrieve the starting locations for reading.

            Dim Temp1 As String
            Dim CharData As String
            Dim Decimal_value As Integer
            Dim Index1 As Integer

            Try
                Temp1 = Mid(HexOut, Start1 + 2, [Stop] - Start1 - 2)
            Catch
                'An error occurred on the Mid() command, exit this procedure.
                IntResponse = CInt(MsgBox("Failed to parse AT+MPBR=? response.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End Try

            CharData = ""

            For Index1 = 1 To CInt(Len(Temp1) / 2)
                Decimal_value = CInt(Val("&H" & Mid(Temp1, Index1 * 2 - 1, 2) & "&"))
                CharData = CharData & Chr(Decimal_value)
            Next

            Start1 = CInt(Val(CharData))

            Try
                Temp1 = Mid(HexOut, [Stop] + 2, Start2 - [Stop] - 2)
            Catch
                'An error occurred on the Mid() command, exit this procedure.
                IntResponse = CInt(MsgBox("Failed to parse AT+MPBR=? response.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End Try

            CharData = ""

            For Index1 = 1 To CInt(Len(Temp1) / 2)
                Decimal_value = CInt(Val("&H" & Mid(Temp1, Index1 * 2 - 1, 2) & "&"))
                CharData = CharData & Chr(Decimal_value)

            Next

            [Stop] = CInt(Val(CharData))
            'Parse the type of phone book this represents
            Start2 = InStr(Start2 + 1, HexOut, "2C", CompareMethod.Binary)
            Start2 = InStr(Start2 + 1, HexOut, "2C", CompareMethod.Binary)
            Temp1 = Mid(HexOut, Start2 + 2, 2)
            ' PhonebookType decides whether Email rows may be written and which code an "Unknown"
            ' row gets.
            Dim PhonebookType As String = Hex2Ascii(Temp1) 'aug14,2006

            ' Progress runs to the smaller of capacity and row count. For bounds 1 and 100 and a
            ' grid of 150 rows, Maximum is 100, the warning is shown, and rows 101 to 150 are not
            ' written.
            NumberofLocations = [Stop] - Start1 + 1
            If NumberofLocations < FormMainPtr.NumberofRows Then
                FormMainPtr.prgPhoneBook.Maximum = NumberofLocations 'dec9,2006
            Else 'dec9,2006
                FormMainPtr.prgPhoneBook.Maximum = FormMainPtr.NumberofRows 'dec9,2006
            End If 'dec9,2006

            FormMainPtr.prgPhoneBook.Minimum = 1       'dec9,2006
            FormMainPtr.prgPhoneBook.Value = 1         'dec9,2006
            FormMainPtr.prgPhoneBook.Visible = True    'dec9,2006

            If NumberofLocations < FormMainPtr.NumberofRows Then 'dec9,2006
                IntResponse = CInt(MsgBox("The storage location chosen to write to supports " & CStr(NumberofLocations) & " entries.  This file has " & CStr(FormMainPtr.NumberofRows) & " entries.  Cannot write all data requested.  Excess will be skipped.", MsgBoxStyle.OkOnly, "Warning")) 'dec9,2006
            End If 'dec9,2006

            'Start writing the phonebook
            Dim Index5 As Integer = 0 'dec9,2006
            For Location = Start1 To [Stop]
                ' The row being written is made current only while result display is enabled.
                If Not DisableResultsDisplay Then FormMainPtr.DataGridPhoneBook.CurrentRowIndex = Index5

                FormMainPtr.Label1.Text = "Writing location " & CStr(Location) & " of " & CStr([Stop])
                Application.DoEvents()

                Temp = Str(Location)
                Temp = Mid(Temp, 2)

                Try 'sep21,2006
                    ' Any exception reading a cell, for example a row index past the grid's rows,
                    ' leaves that field empty instead of stopping the write.
                    Name = FormMainPtr.DataGridPhoneBook.Item(Index5, 1) 'dec9,2006
                Catch
                    Name = "" 'sep21,2006
                End Try
                Try 'sep21,2006
                    NumberString = FormMainPtr.DataGridPhoneBook.Item(Index5, 2) 'dec9,2006
                Catch
                    NumberString = "" 'sep21,2006
                End Try
                Try 'sep21,2006
                    TypeString = FormMainPtr.DataGridPhoneBook.Item(Index5, 3) 'dec9,2006
                Catch
                    TypeString = "" 'sep21,2006
                End Try

                Ex = Len(Temp)

                Dim Location_Hex As String = ""

                ' Location digits become the hex of their character codes, so location 12 gives
                ' "3132".
                For Offset = 1 To Ex
                    Location_Hex = Location_Hex & Hex(Asc(Mid(Temp, Offset, 1)))  'aug11,2006
                Next Offset

                Ex = Len(Name)

                Dim Name_Hex As String = ""

                ' The name is built in UCS2 form, with each character becoming "00" plus the hex
                ' of its code, so "A" gives "0041".
                For Offset = 1 To Ex
                    Name_Hex = Name_Hex & "00" & Hex(Asc(Mid(Name, Offset, 1)))  'aug11,2006
                Next Offset

                Ex = Len(Name_Hex)

                ' That UCS2 hex text is hex-encoded once more and kept in FormMainPtr.Name, so
                ' "0041" becomes "30303431". Parse_Phonebook undoes both steps when reading.
                FormMainPtr.Name = ""

                For Offset = 1 To Ex
                    FormMainPtr.Name = FormMainPtr.Name & Hex(Asc(Mid(Name_Hex, Offset, 1)))  'aug11,2006
                Next Offset

                Ex = Len(NumberString)

                Dim Phone_Number_Hex As String = ""

                For Offset = 1 To Ex
                    ' Number characters are hex-encoded directly with one pair each, so a number
                    ' starting with "+" starts with the pair 2B.
                    Phone_Number_Hex = Phone_Number_Hex & Hex(Asc(Mid(NumberString, Offset, 1)))  'aug11,2006
                Next Offset


                ' Grid type labels map to the codes Parse_Phonebook reads back. "Work" to "Pager"
                ' give "30" to "35", "Other" gives "3130", and an empty label defaults to "32".
                ' "Unknown" gets a code only when PhonebookType is 6, 7 or 8.
                Select Case TypeString

                    Case "Work"        ' when a work phone number 
                        TypeValue = "30"

                    Case "Home"        ' when a home phone number 
                        TypeValue = "31"

                    Case "Main"        ' when a main phone number 
                        TypeValue = "32"

                    Case "Mobile"      ' when a mobile phone number
                        TypeValue = "33"

                    Case "Fax"         ' when a fax number 
                        TypeValue = "34"

                    Case "Pager"        ' when a pager number 
                        TypeValue = "35"

                    Case "Email"        ' when a personal email number
                        ' On a type 6 phone book, an Email row stops the whole write here, without
                        ' restoring message mode.
                        If PhonebookType = "6" Then 'added aug14,2006
                            IntResponse = CInt(MsgBox("This phone does not support Email address entries.", MsgBoxStyle.Critical, "Error"))
                            Exit Sub
                        Else
                            TypeValue = "36"
                        End If

                    Case "Unknown"      ' when a unknown number 'aug14,2006
                        If PhonebookType = "6" Then
                            TypeValue = "36"
                        End If

                        If PhonebookType = "7" Then
                            TypeValue = "37"
                        End If

                        If PhonebookType = "8" Then
                            TypeValue = "38"
                        End If

                    Case "Mobile2"        ' when a mobile phone number
                        TypeValue = "38"

                    Case "Email2"        ' when a personal email number 
                        TypeValue = "39"

                    Case "Other"        ' when a unknown number 'aug14,2006
                        TypeValue = "3130"

                    Case "" 'july31,2007
                        TypeValue = "32" 'default to main type

                End Select

                'Add Write Option Flexibility to This Command
                If Name = "" And NumberString = "" And TypeString = "" Then
                    ' An empty row with WriteOption 0 jumps straight to NextLocation, so nothing
                    ' is sent but Index5 still advances. Any other WriteOption sends the
                    ' location-only command that ClearPhoneBook also uses.
                    If WriteOption = 0 Then GoTo NextLocation
                    HexIn = "41542B4D5042573D" & Location_Hex & "0D0A"
                Else
                    ' A non-empty row sends location, quoted number, a fixed field, the
                    ' twice-encoded name and TypeValue, joined by 2C pairs. The fixed field
                    ' differs for Email and Email2 rows, for numbers starting with "+" (the
                    ' international case), and for all other numbers.
                    If TypeString = "Email" Or TypeString = "Email2" Then
                        HexIn = "41542B4D5042573D" & Location_Hex & "2C22" & Phone_Number_Hex & "222C3132382C" & FormMainPtr.Name & "2C" & TypeValue & "0D0A"
                    Else
                        If Mid(Phone_Number_Hex, 1, 2) = "2B" Then 'for international numbers
                            HexIn = "41542B4D5042573D" & Location_Hex & "2C22" & Phone_Number_Hex & "222C3134352C" & FormMainPtr.Name & "2C" & TypeValue & "0D0A"
                        Else
                            HexIn = "41542B4D5042573D" & Location_Hex & "2C22" & Phone_Number_Hex & "222C3132392C" & FormMainPtr.Name & "2C" & TypeValue & "0D0A"
                        End If

                    End If
                End If

                ' One failed write stops the whole loop and skips the closing AT+MODE=0.
                CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

                If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                    IntResponse = CInt(MsgBox("Writing phonebook failed.", MsgBoxStyle.Critical, "Error"))
                    Exit Sub
                End If

NextLocation:
                ' The loop ends after the last grid row. With 20 rows and bounds 1 and 100, the
                ' write at location 20 has Index5 19, so the loop exits. With 150 rows it runs to
                ' location 100 and ends normally.
                If Index5 + 1 = FormMainPtr.NumberofRows Then Exit For 'Excess data not stored, exceeds available space.

                ' Index5 advances only while Location is below Stop, so the progress value never
                ' exceeds NumberofLocations.
                If Location < [Stop] Then Index5 = Index5 + 1 'dec9,2006
                FormMainPtr.prgPhoneBook.Value = Index5 + 1 'dec9,2006
                Application.DoEvents() 'dec9,2006
                If StopPressed Then Exit For 'SaveStartup

            Next Location
            'SaveStartup

            AnsGeneral = CommP2KPtr.SetCmdTimeout(5)
            'Set to Message Mode after reading the phone book(This mode won't timeout)
            HexIn = "41542B4D4F44453D300D0A" 'AT+MODE=0
            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("AT+MODE=0 failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)

            FormMainPtr.Label1.Text = ""
            Application.DoEvents()

            Exit Sub
        Catch Ex1 As Exception

            ErrorHandler(Ex1, "")

        End Try

    End Sub

    ''' <summary>
    ''' Sends a location-only write to every location between the low and high bounds from
    ''' AT+MPBR=?, after the same mode, echo, storage, character set and range steps as
    ''' WritePhoneBook. A Stop press ends the loop early but still restores message mode.
    ''' </summary>
    Public Sub ClearPhoneBook()

        Dim Start1 As Integer
        Dim Start2 As Integer
        Dim [Stop] As Integer
        Dim Temp As String
        Dim Offset As Integer
        Dim Location As Integer

        'choose the phone book.
        '-----------

        Try

            'Change to Test Message Mode
            HexIn = "41542B4D4F44453D320D0A" 'AT+MODE=2

            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("AT+MODE=2 failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            'Echo Off
            HexIn = "415445300D0A" 'ATE0

            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("ATE0 failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            'Manufacturer Specific Command Test
            HexIn = "41542B435042533D3F0D0A" 'AT+CPBS=?

            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("AT+CPBS? failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            ' As in WritePhoneBook, a reply containing "ERROR" stops before anything is cleared.
            If InStr(Hex2Ascii(HexOut), "ERROR") <> 0 Then
                IntResponse = CInt(MsgBox("AT+CPBS? failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            If FormMainPtr.optPhoneBookPhone.Checked = True Then
                If InStr(1, HexOut, "4D45", CompareMethod.Binary) > 0 Then
                    'this phone supports the phone config
                    HexIn = "41542B435042533D224D45220D0A"
                Else
                    'this phone only suports the AD phone config
                    HexIn = "41542B435042533D224144220D0A"
                End If
            End If

            If FormMainPtr.optPhoneBookSIM.Checked = True Then
                HexIn = "41542B435042533D22534D220D0A"
            End If

            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("AT+CPBS=phonebooktype failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            'Set the character browse type
            HexIn = "41542B435343533D2255435332220D0A" 'AT+CSCS="UCS2"

            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("AT+CSCS=UCS2 failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            'Last Character Location
            HexIn = "41542B4D4150560D0A" 'AT+MAPV

            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("AT+MAPV failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            'Start and Stop Record Locations if Supported
            HexIn = "41542B4D5042523D3F0D0A" 'AT+MPBR=?

            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("AT+MPBR=? failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            'Find the minimum memory allocation for the selected phonebook
            Start1 = InStr(1, HexOut, "3A", CompareMethod.Binary)
            [Stop] = InStr(1, HexOut, "2D", CompareMethod.Binary)
            Start2 = InStr(1, HexOut, "2C", CompareMethod.Binary)

            'Retrieve the starting locations for reading.

            Dim Temp1 As String
            Dim CharData As String
            Dim Decimal_value As Integer
            Dim Index1 As Integer

            Try
                Temp1 = Mid(HexOut, Start1 + 2, [Stop] - Start1 - 2)
            Catch
                'An error occurred on the Mid() command, exit this procedure.
                IntResponse = CInt(MsgBox("Failed to parse AT+MPBR=? response.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End Try

            CharData = ""

            For Index1 = 1 To CInt(Len(Temp1) / 2)
                Decimal_value = CInt(Val("&H" & Mid(Temp1, Index1 * 2 - 1, 2) & "&"))
                CharData = CharData & Chr(Decimal_value)

            Next

            Start1 = CInt(Val(CharData))

            Try
                Temp1 = Mid(HexOut, [Stop] + 2, Start2 - [Stop] - 2)
            Catch
                'An error occurred on the Mid() command, exit this procedure.
                IntResponse = CInt(MsgBox("Failed to parse AT+MPBR=? response.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End Try

            CharData = ""

            For Index1 = 1 To CInt(Len(Temp1) / 2)
                Decimal_value = CInt(Val("&H" & Mid(Temp1, Index1 * 2 - 1, 2) & "&"))
                CharData = CharData & Chr(Decimal_value)

            Next

            [Stop] = CInt(Val(CharData))
            'Parse the type of phone book this represents
            Start2 = InStr(Start2 + 1, HexOut, "2C", CompareMethod.Binary)
            Start2 = InStr(Start2 + 1, HexOut, "2C", CompareMethod.Binary)
            Temp1 = Mid(HexOut, Start2 + 2, 2)
            Dim PhonebookType As String = Hex2Ascii(Temp1) 'aug15,2006

            ' The progress bar runs from 1 to the number of locations in the range.
            Dim NumberofLocations As Integer = [Stop] - Start1 + 1

            FormMainPtr.prgPhoneBook.Maximum = NumberofLocations 'dec9,2006
            FormMainPtr.prgPhoneBook.Minimum = 1       'dec9,2006
            FormMainPtr.prgPhoneBook.Value = 1         'dec9,2006
            FormMainPtr.prgPhoneBook.Visible = True    'dec9,2006

            'Start writing the phonebook
            Dim Index5 As Integer = 0 'dec9,2006
            For Location = Start1 To [Stop]

                FormMainPtr.Label1.Text = "Writing location " & CStr(Location) & " of " & CStr([Stop])
                Application.DoEvents()

                ' Here Str(Location) is encoded with its leading space, so location 7 gives " 7"
                ' and the hex "2037". WritePhoneBook strips that space before encoding.
                Dim LocSize As Integer = Len(Str(Location))
                Temp = ""

                For Offset = 1 To LocSize
                    'Convert to character string
                    Temp = Temp & Hex(Asc(Mid(Str(Location), Offset, 1)))
                Next Offset

                ' Only the location is sent, in the same form WritePhoneBook uses for an empty row
                ' when WriteOption is not 0.
                HexIn = "41542B4D5042573D" & Temp & "0D0A"
                CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

                If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                    IntResponse = CInt(MsgBox("Writing phonebook failed.", MsgBoxStyle.Critical, "Error"))
                    Exit Sub 'SaveStartup
                End If

                ' Index5 stops at the last location so the progress value stays within Maximum.
                If Location < [Stop] Then Index5 = Index5 + 1 'dec9,2006
                FormMainPtr.prgPhoneBook.Value = Index5 + 1 'dec9,2006
                Application.DoEvents() 'dec9,2006
                If StopPressed Then Exit For 'SaveStartup

            Next Location
            'SaveStartup

            AnsGeneral = CommP2KPtr.SetCmdTimeout(5)
            'Set to Message Mode after reading the phone book(This mode won't timeout)
            HexIn = "41542B4D4F44453D300D0A" 'AT+MODE=0

            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("AT+MODE=0 failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)

            FormMainPtr.Label1.Text = ""
            Application.DoEvents()

            Exit Sub
        Catch Ex1 As Exception

            ErrorHandler(Ex1, "")

        End Try

    End Sub
    ''' <summary>
    ''' Sends each stored line in PhoneEntryAscii back to the phone with one enhanced write command
    ''' per line, in collection order. Lines of type 9 or 10, and lines whose name field contains a
    ''' listed reserved name, are not sent. The first two fields of each line are replaced by empty
    ''' ones. When a line has the same name as the one before, the value taken from the last
    ''' successful write reply is put in front.
    ''' </summary>
    Public Sub WriteEnhancedPhoneBook(ByRef WriteOption As Short)

        Dim TempArray() As String = {}
        Dim OneLine As String = ""
        Dim PreviousSubLocName As String = ""
        Dim RequestData As String = ""
        Dim CharIndex As Integer
        Dim JoinIndex As Integer
        Dim EntryNumber As Integer
        Dim SubEntryNumber As Integer
        Dim DebugPtr As Integer

        Try

            'Change to Test Message Mode
            HexIn = "41542B4D4F44453D320D0A" 'AT+MODE=2
            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("AT+MODE=2 failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            'Select non-secure ME Storage location
            HexIn = "41542B435042533D224D45220D0A" 'AT+CPBS="ME"
            ' Enhanced writes go only to the ME storage; the form's phone or SIM option is not
            ' read, and no echo-off or character set command is sent.
            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("AT+CPBS='ME' failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            EntryNumber = 0

            'initialize the progress bar
            FormMainPtr.prgPhoneBook.Maximum = PhoneEntryAscii.Count
            ' Progress runs from 1 to the number of stored lines, and Value is set to the line
            ' number after each one.
            FormMainPtr.prgPhoneBook.Value = 1
            FormMainPtr.prgPhoneBook.Minimum = 1
            FormMainPtr.prgPhoneBook.Visible = True

            'start writing the phonebook
            For SubEntryNumber = 1 To PhoneEntryAscii.Count

                If Not DisableResultsDisplay Then FormMainPtr.DataGridPhoneBook.CurrentRowIndex = SubEntryNumber

                FormMainPtr.Label1.Text = "Writing location " & CStr(SubEntryNumber) & " of " & CStr(PhoneEntryAscii.Count)
                Application.DoEvents()

                ' EntryNumber and DebugPtr only mark how far processing got, for the support text
                ' in the Catch.
                EntryNumber = 1

                OneLine = CStr(PhoneEntryAscii(SubEntryNumber))

                ReDim TempArray(0)

                DebugPtr = 0
                EntryNumber = 2

                Do

                    ' Splits the line into TempArray on commas. A field starting with a quote runs
                    ' to the next quote, and the comma after it is skipped, so quoted fields may
                    ' hold commas: "a,b",12, gives "a,b" and "12". An unquoted field is read up to
                    ' the next comma, so the line must end with a comma or a quoted field.
                    ReDim Preserve TempArray(DebugPtr)

                    If Mid(OneLine, 1, 1) = ChrW(34) Then
                        'this entry contains at least one quote, remove it (found in pocket excel contacts)
                        CharIndex = InStr(OneLine, ChrW(34))
                        OneLine = Mid(OneLine, CharIndex + 1)
                        CharIndex = InStr(OneLine, ChrW(34))
                        TempArray(DebugPtr) = Mid(OneLine, 1, CharIndex - 1)
                        OneLine = Mid(OneLine, CharIndex + 2)
                    Else

                        CharIndex = InStr(OneLine, ",")
                        TempArray(DebugPtr) = Mid(OneLine, 1, CharIndex - 1)
                        OneLine = Mid(OneLine, CharIndex + 1)

                    End If

                    EntryNumber = 3

                    ' A field at index 14 whose first four characters match the ChrW sequence is
                    ' blanked before writing.
                    If Mid(TempArray(DebugPtr), 1, 4) = ChrW(48) & ChrW(48) & ChrW(50) & ChrW(70) And DebugPtr = 14 Then TempArray(DebugPtr) = "" 'code range fix for password data

                    ' DebugPtr grows only while text remains, so TempArray ends with exactly one
                    ' slot per field.
                    If OneLine <> "" Then DebugPtr = DebugPtr + 1

                Loop Until OneLine = ""

                'mark the beginning of the sub entry.(end of name)
                JoinIndex = InStr(Join(TempArray, ","), ",") + 1

                'mark the end of the sub entry (end of phone number).
                JoinIndex = InStr(Mid(Join(TempArray, ","), JoinIndex), ",") + JoinIndex

                EntryNumber = 4

                ' JoinIndex is the position just past the second comma of the rejoined line. For
                ' "12,3,555,x" the first comma gives 4, the next comma in "3,555,x" is at 2, and 6
                ' is the result, so the tail is "555,x". The same name as the previous line chains
                ' onto it using RequestData.
                If PreviousSubLocName <> TempArray(4) Then
                    PreviousSubLocName = TempArray(4)
                    OneLine = ",," & Mid(Join(TempArray, ","), JoinIndex)
                Else
                    OneLine = RequestData & ",," & Mid(Join(TempArray, ","), JoinIndex)
                End If

                EntryNumber = 5

                ' Types 9 and 10 are the ones DisplayEnhancedPhoneBook labels as group or DC
                ' entries under CDMA, and they are not written.
                If TempArray(5) <> "9" And TempArray(5) <> "10" Then

                    ' Contains is case-sensitive, so only these exact spellings are skipped;
                    ' PreviousSubLocName was already updated for the skipped line.
                    If TempArray(4).Contains("Voicemail") Or TempArray(4).Contains("#Warranty Center") Or TempArray(4).Contains("#DATA") Or TempArray(4).Contains("#BAL") Or TempArray(4).Contains("#MIN") Or TempArray(4).Contains("#PMT") Or TempArray(4).Contains("Directory Assistance") Then
                        GoTo NextEntry
                    End If

                    'write the sub entries here!
                    HexIn = "41542B4D504257453D" & Ascii2Hex(OneLine) & "0D0A"

                    ' Unlike WritePhoneBook, the line is encoded once with Ascii2Hex, which pads
                    ' every code to two hex digits.
                    CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

                    If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                        IntResponse = CInt(MsgBox("AT+MPBWE= failed.", MsgBoxStyle.Critical, "Error"))
                        Exit Sub
                    End If

                    ' RequestData takes the first comma field after "MPBWE:" in a reply without
                    ' ERROR, so reply text "MPBWE: 37,2" gives " 37" with its space. The value
                    ' persists until the next such reply.
                    OneLine = Hex2Ascii(HexOut)

                    If InStr(OneLine, "ERROR") = 0 Then

                        If InStr(OneLine, "MPBWE:") <> 0 Then
                            RequestData = Split(Split(OneLine, "MPBWE:")(1), ",")(0)
                        End If

                    End If

                End If

NextEntry:
                FormMainPtr.prgPhoneBook.Value = SubEntryNumber
                Application.DoEvents()
                If StopPressed Then Exit For 'SaveStartup

            Next SubEntryNumber
            'SaveStartup

            'Set to Message Mode after reading the phone book(This mode won't timeout)
            AnsGeneral = CommP2KPtr.SetCmdTimeout(5)
            HexIn = "41542B4D4F44453D300D0A" 'AT+MODE=0
            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("AT+MODE=0 failed.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End If

            AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)

            FormMainPtr.Label1.Text = ""
            Application.DoEvents()

            Exit Sub
        Catch Ex As Exception

            Dim SupportData As String = ""
            SupportData = "Xx= {1}{0}Yy= {2}{0}Ww= {3}{0}DebugPtr= {4}{0}TempArray(Xx)= {5}"
            ' The placeholders receive, in order, DebugPtr, CharIndex, SubEntryNumber, EntryNumber
            ' and the field being split, separated by Chr(219).
            SupportData = String.Format(SupportData, Chr(219), DebugPtr, CharIndex, SubEntryNumber, EntryNumber, TempArray(DebugPtr))
            ErrorHandler(Ex, SupportData)

        End Try

    End Sub

    ''' <summary>
    ''' Loads a phone book text file into either the enhanced collections or the standard grid. An
    ''' "Enhanced=True" line switches all later lines to enhanced parsing. Standard lines have the
    ''' form location,"name",number,type. The grid becomes read-only for enhanced files and editable
    ''' for standard ones.
    ''' </summary>
    Public Sub LoadPhoneBook(ByRef FileName As String)

        Dim TempData As String = ""
        Dim PhoneBook(,) As String
        Dim QuoteStart As Short
        Dim QuoteEnd As Short
        Dim Comma1 As Short
        Dim Comma2 As Short
        Dim Quote As Short
        Dim Offset As Integer
        Dim Index2 As Integer
        Dim Temp As String
        Dim ConverToHex As String

        Try

            ' Enhanced and EnhancedPB are reset so that a standard file loaded after an enhanced
            ' one is parsed as standard.
            PhoneBook = Nothing
            Temp = ""
            Enhanced = False
            EnhancedPB = 0
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            Try
                ' File number 1 is also used by SaveDisplayToFileRTF, so the two must not run
                ' while the other has it open.
                FileOpen(1, FileName, OpenMode.Input, OpenAccess.Default, OpenShare.Default) 'aug11,2006
            Catch
                System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default 'dec9,2006
                IntResponse = CInt(MsgBox("Error while attempting to read data from file '" & FileName & "'.", MsgBoxStyle.Critical, "Error"))
                Exit Sub
            End Try

            ' PhoneBook columns start at 1, leaving column 0 unused; the number of standard rows
            ' is Offset-1 after the loop.
            Offset = 1 'temp changed from -1

            While Not EOF(1)
                ReDim Preserve PhoneBook(4, Offset) 'nov27,2006

                TempData = LineInput(1) 'aug15,2006

                ' The marker acts only once, and the next line is read at once, so the marker is
                ' never parsed as an entry. If that line contains Model, it gives PhoneModel, the
                ' next line gives PhoneBands after "=", and the line after that is the first
                ' entry.
                If TempData = "Enhanced=True" And Enhanced = False Then
                    Enhanced = True

                    ClearCollections()

                    TempData = LineInput(1)

                    If InStr(TempData, "Model") Then
                        PhoneModel = Split(TempData, "=")(1) 'jan18,2007

                        FormMainPtr.TextBoxModel.Text = PhoneModel
                        TempData = LineInput(1)
                        PhoneBands = Split(TempData, "=")(1)
                        TempData = LineInput(1)
                    End If

                End If

                If Enhanced = True Then 'aug14,2006

                    FormMainPtr.TextBoxEnhancedPhonebook.Text = "Enhanced Phonebook"
                    ' Temp keeps the raw line for PhoneEntryAscii, because TempData is consumed by
                    ' the split below.
                    Temp = TempData

                    Dim temp9() As String
                    ReDim temp9(0)

                    Index2 = 0

                    ' Same quote-aware split as WriteEnhancedPhoneBook, except a last field
                    ' without a trailing comma is taken whole.
                    Do

                        ReDim Preserve temp9(Index2)
                        If Mid(TempData, 1, 1) = ChrW(34) Then  'if the first charecter in TempData is the " - ASCII 34
                            Quote = CShort(InStr(TempData, ChrW(34))) 'then find the next " from the start of TempData
                            TempData = Mid(TempData, Quote + 1) 'make TempData = the remander of TempData after finding the 1st "
                            Quote = CShort(InStr(TempData, ChrW(34))) 'find the " in the remander of TempData
                            temp9(Index2) = Mid(TempData, 1, Quote - 1) 'find the data between the two "
                            TempData = Mid(TempData, Quote + 2) 'remove the unused 2 " from TempData
                        Else
                            Quote = CShort(InStr(TempData, ",")) 'now look for a , - this is a possible end delimiter
                            If Quote = 0 Then
                                temp9(Index2) = TempData
                                TempData = ""
                            Else
                                temp9(Index2) = Mid(TempData, 1, Quote - 1)
                                TempData = Mid(TempData, Quote + 1)
                            End If
                        End If
                        Index2 = Index2 + 1
                    Loop Until TempData = ""

                    ' The key is field 0 and field 1 joined by a colon, so line "12,3,..." has key
                    ' "12:3". The collections receive the number (field 2), type (field 5) and
                    ' name (field 4), the same fields Parse_EnhancedPhonebook stores.
                    ConverToHex = temp9(0) & ":" & temp9(1)
                    PhoneEntryAscii.Add(Temp, ConverToHex)
                    index.Add(ConverToHex, ConverToHex)
                    info.Add(temp9(2), ConverToHex)
                    type.Add(temp9(5), ConverToHex)
                    text.Add(temp9(4), ConverToHex)

                Else

                    FormMainPtr.TextBoxEnhancedPhonebook.Text = "Standard Phonebook"
                    ' Example: for 12,"Ann",555,Home the quotes are at 4 and 8. That gives
                    ' location "12" and name "Ann". The next comma is found at 13, giving number
                    ' "555", and with no further comma the type is "Home".
                    QuoteStart = CShort(InStr(1, TempData, ChrW(34))) 'aug14,2006
                    QuoteEnd = CShort(InStr(QuoteStart + 1, TempData, ChrW(34))) 'aug14,2006
                    Try
                        ' A line without a quote, or with one in the first place, gives Mid a
                        ' negative length. That throws, closes the file and ends the load.
                        PhoneBook(0, Offset) = Mid(TempData, 1, QuoteStart - 2) 'aug14,2006
                    Catch
                        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default 'dec9,2006
                        FileClose(1) 'dec9,2006
                        IntResponse = CInt(MsgBox("Error while attempting to read data from file '" & FileName & "'.", MsgBoxStyle.Critical, "Error"))
                        Exit Sub
                    End Try

                    If CShort(QuoteEnd - QuoteStart) = 1 Then 'if there is no name in the entry
                        PhoneBook(1, Offset) = "" 'create placeholder
                    Else
                        Try
                            PhoneBook(1, Offset) = Mid(TempData, QuoteStart + 1, CShort(QuoteEnd - QuoteStart) - 1) 'aug14,2006
                        Catch
                            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default 'dec9,2006
                            FileClose(1) 'dec9,2006
                            IntResponse = CInt(MsgBox("Error while attempting to read data from file '" & FileName & "'.", MsgBoxStyle.Critical, "Error"))
                            Exit Sub
                        End Try
                    End If

                    ' Comma1 is the comma ending the number, searched from just past the comma
                    ' that follows the closing quote.
                    Comma1 = CShort(InStr(QuoteEnd + 2, TempData, ","))

                    Try
                        PhoneBook(2, Offset) = Mid(TempData, QuoteEnd + 2, CShort(Comma1 - QuoteEnd) - 2)
                    Catch
                        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default 'dec9,2006
                        FileClose(1) 'dec9,2006
                        IntResponse = CInt(MsgBox("Error while attempting to read data from file '" & FileName & "'.", MsgBoxStyle.Critical, "Error"))
                        Exit Sub
                    End Try
                    Comma2 = CShort(InStr(Comma1 + 1, TempData, ","))
                    ' With no comma after the type, the rest of the line is the type.
                    If Comma2 = 0 Then
                        PhoneBook(3, Offset) = Mid(TempData, Comma1 + 1) 'dec2,2006 - old
                    Else
                        PhoneBook(3, Offset) = Mid(TempData, Comma1 + 1, CShort(Comma2 - Comma1) - 1)
                    End If

                End If

                Offset = Offset + 1
            End While

            FileClose(1)

            If Enhanced Then
                FormMainPtr.DataGridPhoneBook.ReadOnly = True 'make the datagrid read only - non-editable
                DisplayEnhancedPhoneBook() 'jan18,2007
            Else
                FormMainPtr.DataGridPhoneBook.ReadOnly = False 'make the datagrid editable
                ' Every standard line read becomes one row, in file order.
                FormMainPtr.NumberofRows = Offset - 1
                FormMainPtr.DataGridPhoneBook.DataSource = CreateDataSource(FormMainPtr.NumberofRows)

                For Index2 = 1 To FormMainPtr.NumberofRows
                    For Quote = 0 To 3
                        ' Quote is reused as the column index: PhoneBook(column, line) goes to
                        ' grid cell (line-1, column).
                        FormMainPtr.DataGridPhoneBook(Index2 - 1, Quote) = PhoneBook(Quote, Index2)
                    Next

                Next Index2

                FormMainPtr.DataGridPhoneBook.CurrentRowIndex = 0 'just to make sure we move to the top of the data...

                'clear the dataGrid data
                PhoneBook = Nothing
            End If

            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            Exit Sub
        Catch Ex As Exception

            Dim SupportData As String = ""
            ' The file is closed before reporting, so a later load or save can reopen file number
            ' 1.
            FileClose(1)
            SupportData = String.Format("Enhanced= {1}{0}TempData= {2}", Chr(219), Enhanced, TempData)
            ErrorHandler(Ex, SupportData)

        End Try

    End Sub

    ''' <summary>
    ''' Decodes a raw AT+MPBR block reply record by record and fills the entry arrays at the slot
    ''' whose EntryLoc equals each record's location. Fields are found by hex markers: 3A before the
    ''' location, 2C pairs between fields, and the next 2B pair starting the following record.
    ''' PhoneBookData is cut at each 2B and passed ByRef, so the caller's string shrinks. Slot 0 is
    ''' never filled.
    ''' </summary>
    Public Sub Parse_Phonebook(ByRef EntryLoc() As Integer, ByRef EntryName() As String, ByRef EntryNumber() As String, ByRef EntryType() As String, ByRef PhoneBookData As String, ByRef P_Params As String)

        'aug14,2006
        Dim Start1 As Integer
        Dim Temp1 As Integer
        Dim Decimal_value As Integer
        Dim Name As String
        Dim Offset As Integer
        Dim Name_Ascii As String
        Dim Temp_Number As Integer
        Dim Number As String
        Dim Temp_Type As Integer
        Dim TypeText As String
        Dim Temp2 As String
        Dim End1 As Integer
        Dim End2 As Integer
        Dim NextEntry As Integer
        Dim EntryPos As Integer
        Dim Offset2 As Short

        Try

            Try

                ' A 4F4B pair before position 10, or none at all, means the block has no records.
                ' All slots are then set to "" and the routine returns.
                Start1 = InStr(1, PhoneBookData, "4F4B", CompareMethod.Binary)

                If Start1 < 10 Then
                    For EntryPos = 1 To UBound(EntryName)
                        EntryName(EntryPos) = ""
                        EntryNumber(EntryPos) = ""
                        EntryType(EntryPos) = ""
                    Next EntryPos

                    Exit Sub
                End If

                ' At most one record per slot is read; a reply with more records than slots leaves
                ' the rest unread.
                For Offset2 = 1 To UBound(EntryName)

                    Temp1 = InStr(1, PhoneBookData, "3A", CompareMethod.Binary)
                    End1 = InStr(1, PhoneBookData, "2C", CompareMethod.Binary)

                    Name_Ascii = ""
                    ' The location text starts two pairs after the 3A pair and ends at the first
                    ' 2C, at one character per pair.
                    For Offset = 1 To CInt((End1 - Temp1 - 4) / 2)
                        Decimal_value = CInt(Val("&H" & Mid(PhoneBookData, Temp1 + 4 + (Offset * 2 - 2), 2) & "&"))
                        Name_Ascii = Name_Ascii & Chr(Decimal_value)
                    Next Offset

                    Temp_Number = InStr(End1 + 1, PhoneBookData, "2C", CompareMethod.Binary)

                    Number = ""

                    ' The number starts two pairs after that 2C and stops one pair before the next
                    ' 2C, so one pair on each side of it is left out.
                    For Offset = 1 To CInt((Temp_Number - End1 - 6) / 2)
                        Decimal_value = CInt(Val("&H" & Mid(PhoneBookData, End1 + 4 + (Offset * 2 - 2), 2) & "&"))
                        Number = Number & Chr(Decimal_value)
                    Next Offset

                    ' The field after the number is skipped. The one after that, up to the
                    ' following 2C, is the name, whose pairs first give its UCS2 hex as text.
                    Temp_Type = InStr(Temp_Number + 1, PhoneBookData, "2C", CompareMethod.Binary)
                    End1 = InStr(Temp_Type + 1, PhoneBookData, "2C", CompareMethod.Binary)

                    TypeText = ""

                    For Offset = 1 To CInt((End1 - Temp_Type - 2) / 2)
                        Decimal_value = CInt(Val("&H" & Mid(PhoneBookData, Temp_Type + 2 + (Offset * 2 - 2), 2) & "&"))
                        TypeText = TypeText & Chr(Decimal_value)
                    Next Offset

                    Name = ""

                    ' That text is read four hex digits per character, so "0041" gives Chr(&H41).
                    ' This undoes WritePhoneBook's double encoding.
                    For Offset = 1 To CInt(Len(TypeText) / 4)
                        Decimal_value = CInt(Val("&H" & Mid(TypeText, (Offset * 4) - 4 + 1, 4) & "&"))
                        Name = Name & Chr(Decimal_value)
                    Next Offset

                    End2 = InStr(End1 + 1, PhoneBookData, "2C", CompareMethod.Binary)

                    'Parse the type of phone number (ie. Work, Home, Cell, Pager) and the category (ie Car, Individual, Fleet)

                    Temp2 = Mid(PhoneBookData, End1 + 2, End2 - End1 - 2)

                    ' The raw type pairs map back to the labels WritePhoneBook encodes. "36"
                    ' becomes "Unknown" on a type 6 phone book, matching WritePhoneBook's
                    ' "Unknown" code for that type, and any code without a case is also "Unknown".
                    Select Case Temp2

                        Case "30"        ' when a work phone number
                            TypeText = "Work"

                        Case "31"        ' when a home phone number
                            TypeText = "Home"

                        Case "32"        ' when a main phone number
                            TypeText = "Main"

                        Case "33"        ' when a mobile phone number
                            TypeText = "Mobile"

                        Case "34"        ' when a fax number
                            TypeText = "Fax"

                        Case "35"        ' when a pager number
                            TypeText = "Pager"

                        Case "36"        ' when a personal email number
                            If P_Params = "6" Then 'added Aug 01,2006
                                TypeText = "Unknown" 'aug14,2006
                            Else
                                TypeText = "Email"
                            End If

                        Case "37"        ' when a unknown number 'aug14,2006
                            TypeText = "Unknown"

                        Case "38"        ' when a mobile phone number
                            TypeText = "Mobile2"

                        Case "39"        ' when a personal email number 'aug14,2006
                            TypeText = "Email2"

                        Case "3130"        ' when a unknown number 'aug14,2006
                            TypeText = "Other"

                        Case Else
                            TypeText = "Unknown"

                    End Select

                    For EntryPos = 1 To UBound(EntryName)
                        ' Val of the location text is compared with each slot's location, and the
                        ' first match wins; a record whose location is not in the block is
                        ' dropped.
                        If Val(Name_Ascii) = EntryLoc(EntryPos) Then
                            EntryName(EntryPos) = Name
                            EntryNumber(EntryPos) = Number
                            EntryType(EntryPos) = TypeText

                            Exit For

                        End If
                    Next EntryPos

                    ' The next record starts at the first 2B pair after the type field; with none
                    ' left the loop ends.
                    NextEntry = InStr(End2, PhoneBookData, "2B", CompareMethod.Binary)

                    If NextEntry = 0 Then Exit For

                    PhoneBookData = Mid(PhoneBookData, NextEntry)
                    Start1 = InStr(1, PhoneBookData, "4F4B", CompareMethod.Binary)

                Next Offset2

            Catch

                ' Any parse error gives one message and ends parsing, leaving the slots filled so
                ' far as they are.
                IntResponse = CInt(MsgBox("Parsing of phone book encountered errors.", MsgBoxStyle.Critical, "Error"))
                Exit Sub

            End Try

        Catch Ex As Exception

            ErrorHandler(Ex, "")

        End Try

    End Sub

    ''' <summary>
    ''' Splits an AT+MPBRE block reply into records at the hex marker in front of each one. Each
    ''' record is decoded into text fields and added to the shared collections under the key
    ''' location:type. Numbers and names are wrapped in quotes, and group entries have their member
    ''' numbers rescaled. The rejoined text line goes to PhoneEntryAscii for WriteEnhancedPhoneBook.
    ''' </summary>
    Public Sub Parse_EnhancedPhonebook(ByRef PhoneBookData As String)

        Dim TokenLine() As String
        Dim TokenLine2() As String
        Dim Tokens() As String
        Dim TokenLine3() As String
        Dim Start1 As Integer
        Dim OneLine As String
        Dim Ex As Short
        Dim TempData As String

        Try
            TempData = ""

            Try

                Start1 = InStr(1, PhoneBookData, "4F4B", CompareMethod.Binary)

                ' With no 4F4B pair at or after position 10, the block is taken to hold no records
                ' and nothing is added.
                If Start1 < 10 Then
                    Exit Sub
                End If

                ' Element 0 is the text before the first record marker and is skipped by starting
                ' the loop at 1.
                TokenLine = Split(Mid(HexOut, 1, Start1 - 1), "2B4D504252453A20")

                For Ex = 1 To TokenLine.GetUpperBound(0)

                    ' Only the part before the first 0D0A pair of each piece is the record.
                    TokenLine2 = Split(TokenLine(Ex), "0D0A")
                    Tokens = Split(Hex2Ascii(TokenLine2(0)), ",") 'aug11,2006
                    TokenLine3 = Split(TokenLine2(0), "2C") 'aug11,2006
                    OneLine = Tokens(0) & ":" & Tokens(1)
                    ' PhoneEntry keeps the record still in hex, under the same key as the other
                    ' collections.
                    PhoneEntry.Add(TokenLine2(0), OneLine)

                    ' The number field's text is itself hex and is decoded a second time, wrapped
                    ' in 22 pairs (character 34, the quote the split loops look for). A non-00
                    ' field "41" becomes "A" in quotes. In the 00 form, each 00 pair becomes a
                    ' space under Hex2Ascii's default, and TempData keeps the field decoded
                    ' without quotes.
                    If Mid(Tokens(2), 1, 2) = "00" Then 'Process Email Address Field 'dec20,2006
                        TempData = Hex2Ascii(Tokens(2)) 'dec20,2006
                        Tokens(2) = Hex2Ascii("0022" & Tokens(2) & "0022") 'dec20,2006
                        Tokens(4) = Hex2Ascii("0022" & Tokens(4) & "0022") 'dec20,2006
                    Else
                        TempData = Hex2Ascii(Tokens(2)) 'dec20,2006
                        Tokens(2) = Hex2Ascii("22" & Tokens(2) & "22") 'dec20,2006
                        Tokens(4) = Hex2Ascii("22" & Tokens(4) & "22") 'dec20,2006
                    End If

                    ' For group types, each space-separated value after the first becomes
                    ' (n-1)/16, so "G 17 33" turns into "G 1 2". A non-numeric value throws and
                    ' ends parsing with the message below.
                    If Tokens(5) = "9" Or Tokens(5) = "10" Then 'Process Group Name

                        TokenLine2 = Split(TempData, " ")

                        For Ex2 As Short = 1 To TokenLine2.GetUpperBound(0)
                            TokenLine2(Ex2) = CStr((CInt(TokenLine2(Ex2)) - 1) / 16)
                        Next

                        Tokens(2) = Hex2Ascii("22" & Ascii2Hex(Join(TokenLine2, " ")) & "22")

                    End If

                    ' Rejoining with commas gives the line format that WriteEnhancedPhoneBook
                    ' splits and LoadPhoneBook stores from files.
                    PhoneEntryAscii.Add(Join(Tokens, ","), OneLine)

                    index.Add(OneLine, OneLine)        '"Location:Type"
                    info.Add(Tokens(2), OneLine) 'Phone Number
                    type.Add(Tokens(5), OneLine) 'Phone Type
                    text.Add(Tokens(4), OneLine) 'Group Name

                Next Ex

            Catch

                IntResponse = CInt(MsgBox("Parsing of phone book encountered errors.", MsgBoxStyle.Critical, "Error"))
                Exit Sub

            End Try

        Catch ParseEx As Exception

            ErrorHandler(ParseEx, "")

        End Try

    End Sub
    ''' <summary>
    ''' Returns 1 when the AT+MAID reply marks the enhanced phone book and 0 when it does not or
    ''' when AT+MAID fails. It returns -1 when USB set-up or a mode command fails. It also sets the
    ''' grid's read-only state to match, and an exception returns the default 0 after reporting.
    ''' </summary>
    Public Function DeterminePhoneBookType() As Integer

        Dim TempData As String = ""
        Dim TempArray() As String

        Try

            ' Both USB modes need an interface handle before any command, and PSTUSB also needs
            ' its modem set up.
            If CommMode = CommModeType.GNPOUSB Or CommMode = CommModeType.PSTUSB Then
                'Get handle and then initialize the modem
                AnsGeneral = CommP2KPtr.USB_GetInterfaceHandle(False)
                If AnsGeneral <> 1 Then
                    IntResponse = CInt(MsgBox("Device not found on USB bus.", MsgBoxStyle.Critical, "Error"))
                    Return -1
                End If

                If CommMode = CommModeType.PSTUSB Then 'SaveStartup
                    AnsGeneral = CommP2KPtr.USB_SetupModem() 'SaveStartup
                    ' In a single-line If, every statement after Then belongs to it, so Return -1
                    ' runs only when set-up fails.
                    If AnsGeneral <> 1 Then IntResponse = CInt(MsgBox("Could not initialize modem.", MsgBoxStyle.Critical, "Error")) : Return -1 'SaveStartup
                End If

            End If

            'Set to Message Mode
            HexIn = "41542B4D4F44453D300D0A" 'AT+MODE=0
            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                IntResponse = CInt(MsgBox("AT+MODE=0 failed.  If using USB mode, ensure the radio is enumerated as a USB modem (USB window MUST be Blue, if Green, it will not work).", MsgBoxStyle.Critical, "Error"))
                Return -1
            End If

            'jan18,2007
            Wait_Monitor(1)

            ' The one-second waits around the mode switch give the phone time to change mode
            ' before the next command.
            HexIn = "41542B4D4F44453D320D0A" 'AT+MODE=2
            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                DeterminePhoneBookType = -1
                Exit Function
            End If

            'jan18,2007
            Wait_Monitor(1)

            'Let's try to read the first entry and see what it returns.
            'aug14,2006

            HexIn = "41542B4D4149440D0A" 'AT+MAID
            CommP2K("RAW_DATA", AnsP2K, HexIn, HexOut)

            If AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                DeterminePhoneBookType = 0
                Exit Function
            End If

            'jan18,2007
            TempData = Split(Hex2Ascii(HexOut), "MAID:")(1)
            ' The reply text after "MAID:" is split on commas. More than 24 fields are needed
            ' before field 24 is looked at.
            TempArray = Split(TempData, ",")

            'product information for the radio tested confirms it is enhanced phone book

            If TempArray.GetUpperBound(0) > 23 Then
                ' InStr returns a position, so any "1" anywhere in field 24 counts; "10" selects
                ' enhanced too.
                If InStr(Split(TempData, ",")(24), "1") Then 'jan18,2007
                    FormMainPtr.DataGridPhoneBook.ReadOnly = True 'make the datagrid read only - non-editable
                    DeterminePhoneBookType = 1 'for enhanced we want to read from flash
                Else
                    FormMainPtr.DataGridPhoneBook.ReadOnly = False 'make the datagrid editable
                    DeterminePhoneBookType = 0
                End If
            Else
                FormMainPtr.DataGridPhoneBook.ReadOnly = False 'make the datagrid editable
                DeterminePhoneBookType = 0
            End If


        Catch Ex As Exception

            Dim SupportData As String = ""
            SupportData = String.Format("HexOut= {1}{0}MaidString= {2}", Chr(219), HexOut, TempData)
            ErrorHandler(Ex, SupportData)

        End Try

    End Function

    ''' <summary>
    ''' Empties all eight shared collections so the next read or load starts without earlier keys;
    ''' PhoneBookArray and the grid are not touched.
    ''' </summary>
    Private Sub ClearCollections()

        Unicode.Clear()
        PhoneEntry.Clear()
        PhoneEntryAscii.Clear()
        index.Clear()
        sub_index.Clear()
        info.Clear()
        type.Clear()
        text.Clear()

    End Sub
    ''' <summary>
    ''' Builds a four-column DataTable with NumberofRows blank rows, numbered 1 upward, and replaces
    ''' the grid's table styles with one matching those columns. It returns a DataView over the
    ''' table for use as the grid's DataSource, or Nothing after reporting an exception. Zero or
    ''' fewer rows gives an empty table.
    ''' </summary>
    Public Function CreateDataSource(ByVal NumberofRows As Integer) As System.Collections.ICollection

        Try

            ' Create a table to store the data.
            Dim t As New DataTable
            Dim r As DataRow

            ' Create a DataView from the DataTable to act as the source and to enable the data to be sorted.
            Dim v As New DataView(t)
            Dim ts As DataGridTableStyle
            Dim cs As DataGridTextBoxColumn
            Dim Colindex As Integer

            'Set up the table
            t.Columns.Add(New DataColumn("Location #", GetType(Integer)))

            t.Columns.Add(New DataColumn("Entry Name", GetType(String)))
            t.Columns.Add(New DataColumn("Entry Number/Email", GetType(String)))
            'end aug11,2006
            t.Columns.Add(New DataColumn("Entry Type", GetType(String)))

            'Provide the datagrid with the default number of rows
            For Colindex = 0 To NumberofRows - 1 'mar30,2007
                r = t.NewRow()
                ' Location numbers start at 1 for row 0; readers overwrite them with actual
                ' locations, which may differ when the range does not start at 1.
                r(0) = Colindex + 1
                r(1) = ""
                r(2) = ""
                'end aug11,2006
                r(3) = ""

                t.Rows.Add(r) 'Add the filled-in row to the table
            Next

            ' Set up a table style for the datagrid
            ts = New DataGridTableStyle
            ts.MappingName = ""
            ts.AllowSorting = False 'aug11,2006
            ts.PreferredRowHeight = 16 'dec9,2006

            'Set up style for each column in the table
            cs = New DataGridTextBoxColumn
            ' Each style's MappingName must equal a DataColumn name exactly for the style to bind
            ' to that column.
            cs.MappingName = "Location #"
            cs.HeaderText = "Location #"
            cs.Alignment = HorizontalAlignment.Center
            cs.NullText = ""
            cs.Width = 200

            'Add the individual column to the table
            ts.GridColumnStyles.Add(cs)

            cs = New DataGridTextBoxColumn
            cs.MappingName = "Entry Name"
            cs.HeaderText = "Entry Name"
            cs.Alignment = HorizontalAlignment.Center
            cs.NullText = ""
            cs.Width = 200

            'Add the individual column to the table
            ts.GridColumnStyles.Add(cs)

            cs = New DataGridTextBoxColumn
            cs.MappingName = "Entry Number/Email"
            cs.HeaderText = "Entry Number/Email"
            cs.Alignment = HorizontalAlignment.Center 'aug11,2006
            cs.NullText = "" 'aug11,2006
            cs.Width = 200

            'Add the individual column to the table
            ts.GridColumnStyles.Add(cs)
            'end AUG11,2006

            cs = New DataGridTextBoxColumn
            cs.MappingName = "Entry Type"
            cs.HeaderText = "Entry Type"
            cs.Alignment = HorizontalAlignment.Center
            cs.NullText = ""
            cs.Width = 200

            'Add the individual column to the table
            ts.GridColumnStyles.Add(cs)

            ' Add the table style to the datagrid, in place of the one an earlier call added
            FormMainPtr.DataGridPhoneBook.TableStyles.Clear()
            ' Clearing first leaves exactly one table style, so repeated calls do not pile styles
            ' up.
            FormMainPtr.DataGridPhoneBook.TableStyles.Add(ts)

            FormMainPtr.DataGridPhoneBook.CaptionVisible = False
            CreateDataSource = v
            'jan18,2007 end

        Catch Ex As Exception

            ErrorHandler(Ex, "")
            ' Callers assign this result straight to DataSource, so a failure leaves the grid
            ' unbound.
            CreateDataSource = Nothing

        End Try

    End Function
    ''' <summary>
    ''' Builds the table the same way as CreateDataSource, with columns "#", "Entry Name", "Mobile
    ''' #" and "Home #". It installs a matching table style with a narrower number column and an
    ''' extra "Ignore" check box column style.
    ''' </summary>
    Public Function CreateDataSourceEnhanced(ByVal NumberofRows As Integer) As System.Collections.ICollection

        Try

            ' Create a table to store the data.
            Dim t As New DataTable
            Dim r As DataRow

            ' Create a DataView from the DataTable to act as the source and to enable the data to be sorted.
            Dim v As New DataView(t)
            Dim ts As DataGridTableStyle
            Dim cs As DataGridTextBoxColumn
            Dim cs2 As DataGridBoolColumn
            Dim Colindex As Integer

            'Set up the table
            t.Columns.Add(New DataColumn("#", GetType(Integer)))
            t.Columns.Add(New DataColumn("Entry Name", GetType(String)))
            t.Columns.Add(New DataColumn("Mobile #", GetType(String)))
            'end aug11,2006
            t.Columns.Add(New DataColumn("Home #", GetType(String)))

            'Provide the datagrid with the default number of rows
            For Colindex = 0 To NumberofRows - 1 'mar30,2007
                r = t.NewRow()
                r(0) = Colindex + 1
                r(1) = ""
                r(2) = ""
                'end aug11,2006
                r(3) = ""

                t.Rows.Add(r) 'Add the filled-in row to the table
            Next

            ' Set up a table style for the datagrid
            ts = New DataGridTableStyle
            ts.MappingName = ""
            ts.AllowSorting = False 'aug11,2006
            ts.PreferredRowHeight = 16 'dec9,2006

            'Set up style for each column in the table
            cs = New DataGridTextBoxColumn
            cs.MappingName = "#"
            cs.HeaderText = "#"
            cs.Alignment = HorizontalAlignment.Center
            cs.NullText = ""
            cs.Width = 150

            'Add the individual column to the table
            ts.GridColumnStyles.Add(cs)

            cs = New DataGridTextBoxColumn
            cs.MappingName = "Entry Name"
            cs.HeaderText = "Entry Name"
            cs.Alignment = HorizontalAlignment.Center
            cs.NullText = ""
            cs.Width = 200

            'Add the individual column to the table
            ts.GridColumnStyles.Add(cs)

            cs = New DataGridTextBoxColumn
            cs.MappingName = "Mobile #"
            cs.HeaderText = "Mobile #"
            cs.Alignment = HorizontalAlignment.Center 'aug11,2006
            cs.NullText = "" 'aug11,2006
            cs.Width = 100

            'Add the individual column to the table
            ts.GridColumnStyles.Add(cs)

            cs = New DataGridTextBoxColumn
            cs.MappingName = "Home #"
            cs.HeaderText = "Home #"
            cs.Alignment = HorizontalAlignment.Center
            cs.NullText = ""
            cs.Width = 100

            'Add the individual column to the table
            ts.GridColumnStyles.Add(cs)

            cs2 = New DataGridBoolColumn
            cs2.MappingName = "Ignore"
            cs2.HeaderText = "Ignore"
            cs2.Alignment = HorizontalAlignment.Center
            cs2.FalseValue = True
            cs2.Width = 50

            'Add the individual column to the table
            ts.GridColumnStyles.Add(cs2)

            ' Add the table style to the datagrid, in place of the one an earlier call added
            FormMainPtr.DataGridPhoneBook.TableStyles.Clear()
            FormMainPtr.DataGridPhoneBook.TableStyles.Add(ts)

            FormMainPtr.DataGridPhoneBook.CaptionVisible = False
            CreateDataSourceEnhanced = v
            'jan18,2007 end

        Catch Ex As Exception

            ErrorHandler(Ex, "")
            CreateDataSourceEnhanced = Nothing

        End Try

    End Function

    ''' <summary>
    ''' Gate in front of PrintStatusLocal: with DisableResultsDisplay set, nothing is shown unless
    ''' OverRide is True. CommP2K passes False for its failure lines, so those are hidden too.
    ''' </summary>
    Public Sub PrintStatus(ByVal DatatoSend As String, Optional ByVal PassFail As Integer = 0, Optional ByVal OverRide As Boolean = False)

        Try

            ' PassFail is passed on as the colour code: 0 white, 1 green, 2 red, 3 yellow.
            If DisableResultsDisplay And Not OverRide Then Exit Sub
            PrintStatusLocal(DatatoSend, PassFail)
            Application.DoEvents()

        Catch Ex As Exception

            ErrorHandler(Ex, "")

        End Try

    End Sub
    ''' <summary>
    ''' Saves HeaderForm's content as plain text when the path contains .TXT or FilterIndex is 2,
    ''' and through HeaderForm.SaveFile otherwise. Without FileNamee a save dialog asks for the
    ''' path. HeaderForm is late-bound, so at run time it must have a Text property and, for the
    ''' second case, a SaveFile(path) method.
    ''' </summary>
    Public Sub SaveDisplayToFileRTF(ByRef HeaderForm As Object, Optional ByVal FilterIndex As Integer = 3, Optional ByRef FileNamee As String = "")

        Try

            Dim File_Path_Name As String

            If FileNamee = "" Then

                FormMainPtr.SaveFileDialog1.Filter = "All Files (*.*)|*.*|Text Files (*.txt)|*.txt|Rich Text Files (*.rtf)|*.rtf"
                FormMainPtr.SaveFileDialog1.FilterIndex = FilterIndex : FormMainPtr.SaveFileDialog1.DefaultExt = ".rtf"
                ' FileName is cleared first so that a cancelled dialog leaves it empty and the
                ' test below ends without saving.
                FormMainPtr.SaveFileDialog1.FileName = ""
                FormMainPtr.SaveFileDialog1.Title = "Save to File"
                FormMainPtr.SaveFileDialog1.OverwritePrompt = True
                FormMainPtr.SaveFileDialog1.ShowDialog()
                File_Path_Name = FormMainPtr.SaveFileDialog1.FileName

                If File_Path_Name = "" Then
                    'user choosed to not save data.
                    Exit Sub
                End If

                'begin data save process
                Try
                    ' The text branch checks the FilterIndex argument, not the filter picked in
                    ' the dialog. ".TXT" anywhere in the upper-cased path matches, so "a.txt.rtf"
                    ' is written as text.
                    If InStr(1, UCase(File_Path_Name), ".TXT", CompareMethod.Binary) > 0 Or FilterIndex = 2 Then
                        ' File number 1 is shared with LoadPhoneBook.
                        FileOpen(1, File_Path_Name, OpenMode.Output, OpenAccess.Default, OpenShare.Default) 'Aug 11,2006
                        PrintLine(1, HeaderForm.Text)
                        FileClose(1)
                    Else
                        HeaderForm.SaveFile(File_Path_Name)
                    End If
                Catch
                    IntResponse = CInt(MsgBox("Error while saving data to file.", MsgBoxStyle.Critical, "Error"))
                    Exit Sub
                End Try

            Else

                File_Path_Name = FileNamee

                Try
                    If InStr(1, UCase(File_Path_Name), ".TXT", CompareMethod.Binary) > 0 Or FilterIndex = 2 Then
                        FileOpen(1, File_Path_Name, OpenMode.Output, OpenAccess.Default, OpenShare.Default) 'Aug 11,2006
                        PrintLine(1, HeaderForm.Text)
                        FileClose(1)
                    Else
                        HeaderForm.SaveFile(File_Path_Name)
                    End If
                Catch
                    IntResponse = CInt(MsgBox("Error while saving data to file.", MsgBoxStyle.Critical, "Error"))
                    Exit Sub
                End Try

            End If
        Catch Ex As Exception

            ErrorHandler(Ex, "")

        End Try

    End Sub

    ''' <summary>
    ''' Updates the status box. "CLEAR" empties it, "NEW" empties it only in single-entry mode, and
    ''' "LINEFEED" adds a line break. "COLOR" changes only the colour, and any other text is
    ''' appended on its own line. Success then sets the background, and values other than 0 to 3
    ''' leave the colour unchanged.
    ''' </summary>
    Public Sub PrintStatusLocal(ByRef InputString As String, Optional ByRef Success As Short = 0)

        'Update the results window

        Try

            Dim Temp As String
            Select Case InputString
                Case "CLEAR"
                    FormMainPtr.txtStatus.Text = ""
                Case "COLOR"
                Case "NEW"
                    ' In single-entry mode each command's log replaces the previous one, because
                    ' CommP2K sends "NEW" before each command it logs.
                    If FormMainPtr.optStatusSingleEntry.Checked Then FormMainPtr.txtStatus.Text = ""
                Case "LINEFEED"
                    FormMainPtr.txtStatus.Text = FormMainPtr.txtStatus.Text & vbCrLf
                Case Else
                    Temp = FormMainPtr.txtStatus.Text

                    Select Case Temp

                        Case ""
                            FormMainPtr.txtStatus.Text = InputString
                        Case Else
                            FormMainPtr.txtStatus.Text = FormMainPtr.txtStatus.Text & vbCrLf & InputString
                    End Select
            End Select

            Select Case Success
                Case 0
                    FormMainPtr.txtStatus.BackColor = Color.White
                Case 1
                    FormMainPtr.txtStatus.BackColor = Color.LawnGreen
                Case 2
                    FormMainPtr.txtStatus.BackColor = Color.Red
                Case 3
                    FormMainPtr.txtStatus.BackColor = Color.Yellow
            End Select

            Application.DoEvents()
            Exit Sub

        Catch Ex As Exception

            ErrorHandler(Ex, "")

        End Try

    End Sub

    ''' <summary>
    ''' Sends one command through CommP2KPtr.TESTCMD with the hex data HexIn, fills HexOut with the
    ''' reply and Cans with the TCStatusP2K result, and logs the exchange when WritePort is True.
    ''' Every command in this module goes through here with "RAW_DATA". HexIn and HexOut are ByRef
    ''' and callers pass the shared variables, so changes made here reach them.
    ''' </summary>
    Public Sub CommP2K(ByRef Cmd As String, ByRef Cans As Integer, ByRef HexIn As String, ByRef HexOut As String, Optional ByRef WritePort As Boolean = True)

        Dim Answer As TCStatusP2K
        Dim TempData As String
        Dim AnsGeneral As Short

        Try

            TempData = ""
            ' HexOut is cleared before sending so that a failed send never leaves the previous
            ' command's reply to be parsed as this one's.
            HexOut = ""
            FullSendData = ""
            FullReturnData = ""

            If WritePort = True Then PrintStatus("NEW")

            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            AnsGeneral = 0
            ' Upper-casing reaches the caller's HexIn, because it is passed ByRef.
            HexIn = UCase(HexIn)

            'Tx Command and Data to Phone or Pass-Through to RadioComm
            If RunAs = "RADIOCOMM" Then
                If WritePort = True Then PrintStatus("Sending '" & Cmd & "' command with data '" & HexIn & "' to the radio...")
            Else
                If WritePort = True Then PrintStatus("Sending '" & Cmd & "' command to the radio...")
            End If

            Try

                Answer = CommP2KPtr.TESTCMD(Cmd, HexIn, HexOut, FullSendData, FullReturnData, True)

            Catch

                If RunAs = "RADIOCOMM" Then
                    PrintStatus("Error occured while sending '" & Cmd & "' with data '" & HexIn & "'.", 2, False)
                Else
                    PrintStatus("Error occured while sending '" & Cmd & "'.", 2, False)
                End If

                PrintStatus("Error number is: " & CStr(Err.Number), 2, False)
                PrintStatus("Error description is: " & Err.Description, 2, False)
                PrintStatus("LINEFEED", 2, False)

                ' When TESTCMD throws, Answer was never assigned, so Cans receives the enum's zero
                ' value and the logging below is skipped.
                Cans = CInt(Answer)
                GoTo RestoreCursor
            End Try

            ' With WritePort False nothing is logged, Cans keeps whatever the caller passed, and
            ' HexOut is replaced by FullSendData.
            If WritePort = True Then
                If RunAs = "RADIOCOMM" Then
                    PrintStatus("Sent to radio: " & FullSendData & ".  ASCII format: " & Hex2Ascii(FullSendData))
                    PrintStatus("Returned from radio: " & FullReturnData & ".  ASCII format: " & Hex2Ascii(FullReturnData))
                End If

                ' The log treats both data and no-data success as success; callers in this module
                ' then accept only TCSuccess_DataP2K.
                If Answer <> TCStatusP2K.TCSuccess_DataP2K And Answer <> TCStatusP2K.TCSuccess_NoDataP2K Then
                    'Was error messages displayed, inform user by turning background color red
                    PrintStatus(Cmd & " ==>FAILED", 2, False)
                    PrintStatus("LINEFEED", 2, False)
                    Cans = CInt(Answer)
                Else
                    PrintStatus(Cmd & " ==>SUCCESSFUL", 1, False)
                    PrintStatus("LINEFEED", 1, False)
                    Cans = CInt(Answer)
                End If
            Else
                'Copy the RadioComm Returned Data Into The Return Data Area
                HexOut = FullSendData
            End If

RestoreCursor:
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

        Catch Ex As Exception

            ErrorHandler(Ex, "")

        End Try

    End Sub

    Public Function Hex2Ascii(ByRef HexIn As String, Optional ByVal ZeroasNull As Boolean = False) As String
        ' Two hex digits per character; a 00 byte gives a space, or nothing when ZeroasNull.
        Dim Asc As Integer
        Try
            ' HexIn is ByRef, so padding an odd-length input also changes the caller's string;
            ' "141" becomes "0141" and gives Chr(1) followed by "A".
            If Len(HexIn) Mod 2 = 1 Then HexIn = "0" & HexIn
            Hex2Ascii = ""
            For k As Integer = 1 To Len(HexIn) \ 2
                Asc = CInt(Val("&H" & Mid(HexIn, k * 2 - 1, 2) & "&"))
                If Asc <> 0 Then
                    Hex2Ascii = Hex2Ascii & Chr(Asc)
                ElseIf Not ZeroasNull Then
                    Hex2Ascii = Hex2Ascii & " "
                End If
            Next
        Catch
            Hex2Ascii = "Error during Hex2Ascii conversion"
        End Try
    End Function

    Public Function Ascii2Hex(ByRef AsciiIn As String) As String
        ' Two hex digits per character, so "AB" gives "4142".
        Ascii2Hex = ""
        For i As Integer = 1 To Len(AsciiIn)
            ' Right(..., 2) pads single-digit codes, so Chr(9) gives "09", and keeps only the last
            ' two digits when Hex returns more.
            Ascii2Hex = Ascii2Hex & Microsoft.VisualBasic.Right("0" & Hex(Asc(Mid(AsciiIn, i, 1))), 2)
        Next
    End Function

    ''' <summary>
    ''' Busy-waits while processing window messages, so the form stays responsive. DateAndTime.Timer
    ''' counts seconds since midnight, and adding 86400 before Mod keeps the elapsed time right
    ''' across midnight: a start of 86399.5 and a reading of 0.7 give 1.2. The loop body runs at
    ''' least once.
    ''' </summary>
    Public Sub Wait_Monitor(ByVal Seconds As Double)
        'Code to Wait a number of seconds
        Dim Wait_Start As Double = DateAndTime.Timer
        Do
            Application.DoEvents()
        Loop While (DateAndTime.Timer - Wait_Start + 86400) Mod 86400 < Seconds
    End Sub

    Public Function StripVersion() As String
        ' File version of the applet cut to three parts. No ErrorHandler here: ErrorHandler calls
        ' this function.
        Try
            Dim StrVersion As String = System.Diagnostics.FileVersionInfo.GetVersionInfo(PBAppPath + "\Applications\PhoneBook.dll").FileVersion
            Return String.Join(".", Split(StrVersion, "."), 0, Math.Min(3, Split(StrVersion, ".").Length))
        Catch ex As Exception
            ' Any failure, such as PhoneBook.dll missing from the Applications folder, gives an
            ' empty version string.
            Return ""
        End Try
    End Function

End Module
