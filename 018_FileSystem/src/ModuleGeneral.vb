Module ModuleGeneral
    ''' <summary>
    ''' Shared read cursor for extractData, kept between calls. It starts at 0 and Mid needs a start
    ''' of 1 or more, so call extractData with comd "RESET" before reading a new string.
    ''' </summary>
    Dim a As Short
    ''' <summary>
    ''' Separate read cursor for extractString, with the same rule: reset with comd "RESET" before
    ''' the first read.
    ''' </summary>
    Dim b As Short

    Public Sub Main()
        ClassStartUpPtr.Initialize(Nothing)
    End Sub

    Public Function ReturnModel() As String

        Dim AsciiString As String = ""

        Try
            ' Cleared first so that a failure leaves Model empty, which matches the "" return.
            Model = ""
            FormProductSelectionPtr.ShowDialog()

            ' Collect model number from selection form. Model info is carried in the combo box control.

            Model = FormProductSelectionPtr.ComboBoxProductSelection.Text
            ' The chosen model's FileSystem_Models.xml values go with every FSAC command.
            If ModelsArray IsNot Nothing Then
                For Each Item As Models In ModelsArray
                    If Item.ModelName = Model Then PreOption = Item.ModelPreOption : ExtraBytes = Item.ModelExtraBytes
                Next
            End If
            Return Model

        Catch ex As Exception
            Dim DataIn As String = ""

            ' Index 0 is the separator and indexes 1 and 2 are the values.
            DataIn = String.Format("AsciiString= {1}{0}Model= {2}", SEPERATOR, AsciiString, Model)

            ErrorHandler(ex, DataIn)
            Return ""

        End Try

    End Function

    Public Sub InitializeObjects()
        Try

            ' LoadDll returns Nothing instead of throwing, so either global can stay Nothing after
            ' this.
            EMAILNOTIFIER = LoadDll(FileSystem_Application_ToolAppPath, "EmailNotifier.dll", "ClassSendEmail")
            ERR_HANDLER = LoadDll(FileSystem_Application_ToolAppPath, "ErrorHandler.dll", "ClassErrorHandler")

        Catch ex As Exception
            Dim DataIn As String = ""

            ErrorHandler(ex, DataIn)

        End Try

    End Sub

    ''' <summary>
    ''' Sends an exception to the error-handler plug-in and returns its status. Returns 0 in
    ''' STANDALONE mode, when the plug-in cannot be loaded, or when this handler itself fails.
    ''' </summary>
    Public Function ErrorHandler(ByVal ex As Exception, _
                                    Optional ByVal DataIn As Object = Nothing, _
                                    Optional ByVal DataIn_2 As Object = Nothing, _
                                    Optional ByVal Datain_3 As Object = Nothing) As Integer
        Dim RetState As DialogResult

        Try

            ' The jump lands at the end of the Try block, so nothing is reported and the default 0
            ' is returned.
            If RunAs = "STANDALONE" Then GoTo ProgramError

            ' Error handler pointer reference
            If ERR_HANDLER Is Nothing Then

                ' Call initialize function in order to load error handler dll
                Call InitializeObjects()

                ' Still Nothing after loading means the DLL or its class could not be created, so
                ' only a message box is shown.
                If ERR_HANDLER Is Nothing Then
                    RetState = MsgBox("Missing pointer to ERRORHANDLER object" & vbCrLf & _
                                        " in ModuleGeneral.ErrorHandler function" & vbCrLf & vbCrLf & _
                                        If(ex.InnerException Is Nothing, ex.Message, ex.InnerException.Message), MsgBoxStyle.Critical, _
                                        "ClassUtilities.ErrorHandler Function Error")
                    Return 0
                End If
            End If

            Dim Data As String
            Data = StripVersion()

            Dim NotificationStatus As Integer

            ' App details and e-mail state are sent again on every call, so the plug-in always
            ' sees the current RunAs.
            NotificationStatus = ERR_HANDLER.SetAppDetails("AppName=" & RunAs & ":" & "TCMD_Batch_Application_Tool" & "|AppVersion=" & Data, "")

            NotificationStatus = ERR_HANDLER.SetEmailNotificationState(EMAILNOTIFIER, "EmailState=ON", "")

            NotificationStatus = ERR_HANDLER.ErrorHandler(ex, DataIn, DataIn_2, Datain_3)
            Return NotificationStatus

ProgramError:

        Catch ex2 As Exception

            ' Failures inside the handler are shown and not rethrown.
            RetState = MsgBox("Error in ModuleGeneral.ErrorHandler function" & vbCrLf & vbCrLf & If(ex2.InnerException Is Nothing, ex2.Message, ex2.InnerException.Message), _
                                    MsgBoxStyle.Critical, "ClassUtilities.ErrorHandler Function Error")
        End Try

    End Function

    ''' <summary>
    ''' In RADIOCOMM mode the status is also sent to Engine, which must be set by then.
    ''' </summary>
    Public Sub PrintStatus(ByVal DatatoSend As String, Optional ByVal PassFail As Integer = 0)

        Try

            If RunAs <> "RADIOCOMM" Then

                PrintStatusLocal(DatatoSend, PassFail)

            Else

                Call PrintStatusLocal(DatatoSend, PassFail)

                Engine.DisplayData(DatatoSend, PassFail)

            End If

        Catch ex As Exception
            Dim DataIn As String = ""

            ErrorHandler(ex, DataIn)
        End Try

    End Sub

    ''' <summary>
    ''' CLEAR, COLOR, NEW and LINEFEED are commands, not text. Any other string is added on its own
    ''' line.
    ''' </summary>
    Public Sub PrintStatusLocal(ByRef InputString As String, Optional ByRef Success As Short = 0)
        Dim TXTVerticleLevel As String

        Try

            Select Case InputString
                Case "CLEAR"
                    FormMainPtr.txtStatus.Text = ""
                Case "COLOR"
                    ' Do nothing. Just changes text color
                Case "NEW"
                    ' NEW clears the box only when single-entry mode is checked.
                    If FormMainPtr.optStatusSingleEntry.Checked = True Then FormMainPtr.txtStatus.Text = ""
                Case "LINEFEED"
                    FormMainPtr.txtStatus.Text = FormMainPtr.txtStatus.Text & vbCrLf
                Case Else
                    TXTVerticleLevel = FormMainPtr.txtStatus.Text

                    ' Avoids a leading blank line in an empty box.
                    If TXTVerticleLevel = "" Then
                        FormMainPtr.txtStatus.Text = InputString
                    Else
                        FormMainPtr.txtStatus.Text = FormMainPtr.txtStatus.Text & vbCrLf & InputString
                    End If
            End Select

            ' Only 0 to 3 change the colour; any other value keeps the current one.
            Select Case Success
                Case 0 'White
                    FormMainPtr.txtStatus.BackColor = Color.White
                Case 1 'Green 
                    FormMainPtr.txtStatus.BackColor = Color.LawnGreen
                Case 2 'Red
                    FormMainPtr.txtStatus.BackColor = Color.Red
                Case 3 'Yellow
                    FormMainPtr.txtStatus.BackColor = Color.Yellow
            End Select
            ' DoEvents below lets the box repaint during long work on the UI thread, but it also
            ' lets other queued events run before this call returns.
            FormMainPtr.txtStatus.ScrollToCaret()

            '************************************************************
            Application.DoEvents()
            '************************************************************

        Catch ex As Exception
            Dim DataIn As String = ""
            ErrorHandler(ex, DataIn)
        End Try


    End Sub

    ''' <summary>
    ''' The class is looked up as the file name before its first dot plus DllClass, so
    ''' ErrorHandler.dll and ClassErrorHandler give ErrorHandler.ClassErrorHandler. Any load or
    ''' create failure returns Nothing and reports nothing.
    ''' </summary>
    Public Function LoadDll(ByVal PathName As String, ByVal DllName As String, ByVal DllClass As String) As Object
        Dim CompleteFileName As String = ""
        Dim CompleteClassName As String = ""
        Dim DllSeperate() As String = Nothing
        Dim NewObject As Object = Nothing
        Dim MyAssembly As System.Reflection.Assembly
        Dim MyType As Type


        DllSeperate = Split(DllName, ".")
        ' Complete dll file path and name
        CompleteFileName = PathName & "\" & DllName

        ' Complete dll path file and name of class object.
        ' CopleteClassName = nsFirst.ClassInsideDll_IndependentClass
        CompleteClassName = DllSeperate(0) & "." & DllClass

        Try
            MyAssembly = System.Reflection.Assembly.LoadFrom(CompleteFileName)


            MyType = MyAssembly.GetType(CompleteClassName)

            NewObject = System.Activator.CreateInstance(MyType)

        Catch
            NewObject = Nothing
        End Try

        Return NewObject
    End Function

    ''' <summary>
    ''' Reads hex text two characters per byte from cursor a and moves a forward. Bytes = -1 reads
    ''' the rest of the string. For example, after a reset, "1234" with Bytes 2 and comd "REVERSE"
    ''' gives "3412" and leaves a at 5.
    ''' </summary>
    Public Function extractData(ByRef tempString As String, ByRef Bytes As Short, Optional ByRef dataAs As String = "ASCII", Optional ByRef comd As String = "NO") As String
        '***********************************************************
        'This function is used to extract a byte or bytes of data
        'from the tempString. It also converts data to its ASCII, 
        'Integer, Ones and Twos complement values
        '***********************************************************

        Dim Result As String
        Dim HexPair As String : Dim Pair As String
        Dim INTVal As Integer
        Dim TempValue As String
        Dim CharCount As Integer
        Dim i As Integer
        Dim j As Integer

        Try

            Result = "" : Pair = ""

            If comd = "RESET" Then
                'Re-sets external pointer to first character
                ' to help on the left side of tempString
                a = 1
                extractData = ""
                GoTo ThisWasAReset
            End If

            extractData = ""
            CharCount = 2 * Bytes

            '********************************************
            'if Bytes is set to -1 that tells this function
            'to get all the bytes
            If Bytes < 0 Then
                TempValue = Mid(tempString, a)
                a = Len(tempString)
            Else
                TempValue = Mid(tempString, a, CharCount)

                ' Increment pointer
                a = a + CharCount
            End If
            '********************************************

            If comd = "REVERSE" Then
                ' Swaps byte order, not character order. With Bytes = -1 the loop does not run and
                ' TempValue becomes empty.
                For i = 1 To Bytes
                    Pair = Pair + Mid(TempValue, (Bytes - i) * 2 + 1, 2)
                Next
                TempValue = Pair
            End If

            Select Case dataAs
                Case "ASCII"
                    Result = ""
                    ' Each pair is read as a hex character code, so "41" gives Chr(65) = "A".
                    For j = 1 To Len(TempValue) / 2
                        HexPair = Mid(TempValue, j * 2 - 1, 2)
                        Result = Result & Chr(Val("&H" & HexPair))
                    Next
                Case "ASCII_NULL"
                    Result = ""
                    ' Stops at the first "00" pair, so a null-padded field yields only the text
                    ' before the padding.
                    For j = 1 To Len(TempValue) / 2
                        HexPair = Mid(TempValue, j * 2 - 1, 2)

                        ' Check if hex value is null character.
                        ' This keeps input from receiving characters after the null character.
                        If HexPair = "00" Then Exit For
                        Result = Result & Chr(Val("&H" & HexPair))
                    Next
                Case "HEX"
                    Result = TempValue
                Case "INTEGER"
                    Result = Hex2Dec(TempValue)
                Case "1s COMPLEMENT"
                    INTVal = Hex2Dec(TempValue)
                    ' The limit is half the range of the field width. For one byte (CharCount 2),
                    ' a value of 255 gives 255 - 256 = -1 here, and 0 in the 1s case.
                    If INTVal > 16 ^ CharCount / 2 - 1 Then
                        Result = INTVal - 16 ^ CharCount + 1
                    Else
                        Result = INTVal
                    End If
                Case "2s COMPLEMENT"
                    INTVal = Hex2Dec(TempValue)
                    If INTVal > 16 ^ CharCount / 2 - 1 Then
                        Result = INTVal - 16 ^ CharCount
                    Else
                        Result = INTVal
                    End If
            End Select

            extractData = Result

' A reset returns "" and reads nothing.
ThisWasAReset:
            Exit Function

        Catch ex As Exception
            Dim DataIn As String = ""

            ErrorHandler(ex, DataIn)
            extractData = ""

        End Try

    End Function

    ''' <summary>
    ''' Same as extractData but with its own cursor b, and Length counts characters, not bytes:
    ''' Length 4 reads 2 bytes. A dataAs other than ASCII or INTEGER returns the raw text.
    ''' </summary>
    Public Function extractString(ByRef tempString As String, ByRef Length As Short, Optional ByRef dataAs As String = "ASCII", Optional ByRef comd As String = "NO") As String
        '***********************************************************
        'This function is used to extract a byte or bytes of data
        'from the tempString. It also converts data to its ASCII, 
        'Integer, Ones and Twos, complement values
        '***********************************************************

        Dim Result As String
        Dim Pair As String

        Try

            Result = "" : Pair = ""

            If comd = "RESET" Then
                'Re-sets external pointer to first character
                ' to help on the left side of tempString
                b = 1
                extractString = ""
                GoTo EndExtractString
            End If

            ' Extract all of the tempString data.
            ' Note that Length is not being decremented thus the
            ' pointer in incremented with each call.
            If Length = -1 Then
                Result = Mid(tempString, b)
                b = Len(tempString)

            Else
                ' Extract the number of characters specified by Lenght
                Result = Mid(tempString, b, Length)

                ' Increment pointer
                b = b + Length
            End If

            ' Handles ASCII and INTEGER conversions for all
            ' the data obtained above.
            Select Case dataAs
                Case "ASCII"
                    Result = Hex2Ascii(Result, False)
                Case "INTEGER"
                    Result = Hex2Dec(Result)
            End Select

            extractString = Result
EndExtractString:

        Catch ex As Exception
            Dim DataIn As String = ""
            ErrorHandler(ex, DataIn)

            extractString = ""

        End Try

    End Function

End Module
