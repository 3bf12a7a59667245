' Shared helpers for the RadioComm windows. They cover status display, file saving, link-mode
' setup, custom buttons, flexing and running test command scripts. Most routines read and write
' module-level state such as StopScript, HexOut, AnsP2K, IntResponse and the form pointers, and
' send radio commands through CommP2K, CommQC or CommP2KPtr. RunScript drives RunScriptFile once
' per loop. RunScriptFile in turn may call Wait_Monitor, Flex, PrintStatus and itself. StopScript
' links them: setting it ends a wait, the current script file and the outer loop.
#Region "Imports"
Option Explicit On 

Imports System.IO
Imports System.Threading
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports System.Threading.Thread
Imports System.Math
Imports Microsoft.Win32.Registry
Imports System.ApplicationException
Imports System.Reflection.Assembly
Imports System.Security.Permissions
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports CurrentPrintDocument = System.Drawing.Printing.PrintDocument
#End Region

Partial Module General

    ''' <summary>
    ''' Seconds is measured against DateAndTime.Timer. For example, if the start is 86399.5 and the
    ''' next reading is 0.3, the start becomes -0.5 and the elapsed time is 0.8.
    ''' </summary>
    Public Sub Wait_Monitor(ByRef Seconds As Double)
        'just replace calls to wait with calls to this function to allow monitoring while paused
        'duration of action may keep going around it wait is positioned
        Try
            Dim StartTime As Double   'Timer value at start of delay. 
            Dim NowTime As Double
            Dim LastTime As Double

            StartTime = DateAndTime.Timer
            LastTime = StartTime

            Do
                ' Setting StopScript from the UI (for example through DoEvents below) ends the
                ' wait at once, so a stopped script does not sit out its delays.
                If StopScript Then Exit Sub
                Application.DoEvents()
                NowTime = DateAndTime.Timer
                ' Timer goes back to zero at midnight, so a day is taken off the start to keep the
                ' difference right.
                If NowTime < LastTime Then StartTime = StartTime - 86400
                LastTime = NowTime
            Loop Until NowTime - StartTime >= Seconds
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the recorded script buffer to a .tcs file the user picks, then ends recording.
    ''' SaveScript is cleared and the buffer state is set off on every exit path, including cancel,
    ''' open failure, empty buffer and exceptions.
    ''' </summary>
    Public Sub SaveTestScript()
        Try
            Dim FileLines As String
            Dim Value() As String
            Dim FileName As String
            Dim i As Integer

            FormGeneralPtr.SaveFileDialog1.Filter = "Script Files (*.tcs)|*.tcs"
            FormGeneralPtr.SaveFileDialog1.FilterIndex = 1
            FormGeneralPtr.SaveFileDialog1.DefaultExt = ".tcs"
            FormGeneralPtr.SaveFileDialog1.FileName = ""
            FormGeneralPtr.SaveFileDialog1.Title = "Save to File"
            FormGeneralPtr.SaveFileDialog1.OverwritePrompt = True
            FormGeneralPtr.SaveFileDialog1.ShowDialog()
            FileName = FormGeneralPtr.SaveFileDialog1.FileName
            ' An empty name means the dialog was cancelled. In that case the recording state is
            ' left as it was.
            If FileName = "" Then Exit Sub
            Try
                ' File number 1 is used for PrintLine and FileClose below, so the error paths
                ' close that same handle.
                FileOpen(1, FileName, OpenMode.Output)
            Catch
                IntResponse = MsgBox("Error while attempting to save data: " & Err.Description, MsgBoxStyle.Critical, "Error")
                SaveScript = False
                CommP2KPtr.SetScriptBufferState(False)
                Exit Sub
            End Try

            FileLines = CommP2KPtr.GetScriptBuffer 'get the Script from RadioComm.dll
            If FileLines = "" Or FileLines Is Nothing Then
                IntResponse = MsgBox("There is nothing to save in the script file you selected." & Err.Description, MsgBoxStyle.Critical, "Error")
                FileClose(1)
                SaveScript = False
                CommP2KPtr.SetScriptBufferState(False)
                Exit Sub
            End If

            ' The buffer is a flat "|"-separated list read in groups of three. For example
            ' "P2K|CMD|01|P2K|CMD2|" gives the lines "P2K,CMD,01" and "P2K,CMD2,", the
            ' "Kind,Field1,Field2" form that RunScriptFile reads.
            Value = Split(FileLines, "|")

            For i = 0 To UBound(Value) Step 3
                PrintLine(1, Value(i) & "," & Value(i + 1) & "," & Value(i + 2))
            Next i

            FileClose(1)

            SaveScript = False
            CommP2KPtr.SetScriptBufferState(False)

        Catch ex As Exception
            FileClose(1)
            SaveScript = False
            CommP2KPtr.SetScriptBufferState(False)
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Picks the header form for the current MA family and updates its txtStatus text, then its
    ''' colour.
    ''' </summary>
    Public Sub PrintStatus(ByRef InputString As String, Optional ByRef Success As Short = 0)
        'COMMENTS:  This procedure displays results to the status box on the 
        '           proper form.  Error codes are defined below.
        '               0=ignore, no color changes
        '               1=successful, text turns green.
        '               2=error or failure, text turns red
        '               3=excessive error or abort, turns yellow
        '           To clear the txtStatus box, call this function with "CLEAR" value
        '           To start a new line in the status box, call with "NEW" value
        Try
            Dim FormPtr As Object
            Dim FormName As String

            FormPtr = Nothing

            If DisableResultsDisplay Then Exit Sub

            Select Case MA
                Case MAType.GSM
                    FormPtr = FormGSM_HeaderPtr
                Case MAType.CDMA1X
                    FormPtr = FormCDMA1X_HeaderPtr
                Case MAType.i3G
                    FormPtr = Form3G_HeaderPtr
                Case MAType.i3GSM
                    FormPtr = Form3GSM_HeaderPtr
                Case MAType.Common
                    FormPtr = FormCommon_HeaderPtr
            End Select

            ' "COLOR" matches but changes no text, so a call with it and a Success code only
            ' recolours the box.
            Select Case InputString
                Case "CLEAR"
                    FormPtr.txtStatus.Text = ""
                Case "COLOR"
                Case "NEW"
                    ' With single-entry mode on, "NEW" empties the box, so the next message stands
                    ' alone.
                    If FormPtr.optStatusSingleEntry.Checked = True Then
                        FormPtr.txtStatus.Text = ""
                    End If
                Case "LINEFEED"
                    FormPtr.txtStatus.Text = FormPtr.txtStatus.Text & vbCrLf
                Case Else
                    FormName = FormPtr.txtStatus.Text
                    ' The first message goes in without a leading line break. Later ones are
                    ' appended on a new line.
                    If FormName = "" Then
                        FormPtr.txtStatus.Text = InputString
                    Else
                        FormPtr.txtStatus.Text = FormPtr.txtStatus.Text & vbCrLf & InputString
                    End If
            End Select

            ' Success defaults to 0, so any call without it turns the box back to white. Values
            ' outside 0 to 3 keep the current colour.
            Select Case Success
                Case 0
                    FormPtr.txtStatus.BackColor = System.Drawing.Color.White
                Case 1
                    FormPtr.txtStatus.BackColor = System.Drawing.Color.LawnGreen
                Case 2
                    FormPtr.txtStatus.BackColor = System.Drawing.Color.Red
                Case 3
                    FormPtr.txtStatus.BackColor = System.Drawing.Color.Yellow
            End Select

            'Must call DoEvents for changes to take affect in certain circumstances
            Application.DoEvents()

        Catch ex As Exception
        End Try

    End Sub

    Public Function StripVersion() As String
        'FileVersion 4.0.3.424 gives 4.0.3; runs while the module initializes, so no ErrorHandler here
        Dim Temp As String
        Try
            ' Version.ToString gives four dot-separated parts. InStrRev finds the last dot, and
            ' Mid keeps everything before it.
            Temp = System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString()
            Return Mid(Temp, 1, InStrRev(Temp, ".") - 1)
        Catch ex As Exception
            ' An empty string is returned on any failure instead of calling ErrorHandler.
            Return ""
        End Try
    End Function

    Public Sub Show_Splash()
        Try
            FormSplashPtr.Show()
            Application.DoEvents()
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The caption is built from RCVersion, an edition suffix chosen by Compile, and MACaption when
    ''' it is not empty.
    ''' </summary>
    Public Sub SetRadioCommVersion()
        'main window caption: version, edition of this build and the phone family picked
        Dim Edition As String
        Try
            Select Case Compile
                Case CompileType.FullVersion
                    Edition = ""
                Case CompileType.ServiceEdition
                    Edition = " Service Edition"
                Case Else
                    ' Editions other than the two named ones show their enum name after a space.
                    Edition = " " & Compile.ToString()
            End Select
            ' An empty MACaption leaves off the " - " part, so no trailing dash appears.
            FormMDIMainPtr.Text = "RadioComm v" & RCVersion & Edition & IIf(MACaption = "", "", " - " & MACaption)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The USB link is always shut down first. "SHUTDOWN" stops right there, and every other mode
    ''' is then set up from a closed link.
    ''' </summary>
    Public Sub SetupUSBMode(ByVal Mode As String)
        'Purpose:   set the driver to a USB, USB LAN or TCPIP mode, or shut the USB link down
        Try
            AnsGeneral = CommP2KPtr.USB_Shutdown
            Select Case Mode
                Case "SHUTDOWN"
                    Exit Sub
                Case "USB", "USBMODEM"
                    CommMode = CommModeType.GNPOUSB
                Case "PSTUSB", "PSTUSBMODEM"
                    CommMode = CommModeType.PSTUSB
                Case "MLINKUSB", "MLINKUSBMODEM"
                    CommMode = CommModeType.MLINKUSB
                Case "TCPIPUSB"
                    CommMode = CommModeType.TCPIPUSB
                Case "PSTTCPIPUSB"
                    CommMode = CommModeType.PSTTCPIPUSB
                Case "MLINKTCPIPUSB"
                    CommMode = CommModeType.MLINKTCPIPUSB
                Case "TCPIP"
                    CommMode = CommModeType.TCPIP
                Case "MLINKTCPIP"
                    ' A Mode not listed leaves CommMode unchanged, but it is still passed to
                    ' SetCommMode and saved below.
                    CommMode = CommModeType.MLINKTCPIP
            End Select
            'USB LAN links use RadioComm's IP and port (11008 for QC, 11000 for P2K)
            If InStr(Mode, "TCPIP") > 0 Then AnsGeneral = CommP2KPtr.SetSocketsInfo(NetworkSocketsIP, NetworkSocketsPort)
            ' The socket address is set before the mode switch, so a TCPIP mode has its IP and
            ' port when the driver changes over.
            AnsGeneral = CommP2KPtr.SetCommMode(Mode)
            ' Str puts a leading space before a positive number. Trim removes it so the setting
            ' holds just the digits of CommMode.
            SaveSetting("RadioComm", "Settings", "CommMode", Trim(Str(CommMode)))
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Reads each line of the backup table and reverses its first two fields. For example
    ''' "ESN,0,..." becomes the item "0, ESN".
    ''' </summary>
    Public Sub LoadNVDropDowns()
        'NV items "ID, Name" for the NV combos, from the default NV table QC_NV_Backup.RBU (Name,ID,...)
        Dim Fields() As String
        Dim Items As New ArrayList
        Try
            For Each Line As String In IO.File.ReadAllLines(RCAppPath & "\QC_NV_Backup.RBU")
                Fields = Split(Line, ",")
                ' Lines with fewer than two fields are skipped. Contains keeps the first of any
                ' repeated "ID, Name" pair, so each entry appears once.
                If UBound(Fields) >= 1 AndAlso Not Items.Contains(Trim(Fields(1)) & ", " & Trim(Fields(0))) Then Items.Add(Trim(Fields(1)) & ", " & Trim(Fields(0)))
            Next
            ' The manual-entry item is added last, after all table items.
            Items.Add("FFFF, Manual Entry")
            ' The PhoneT2 and FTM1_6050 forms may not exist, so their combos become Nothing and
            ' are skipped below.
            For Each Combo As ComboBox In New ComboBox() {FormCDMA1X_FTM2Ptr.comboNVAccess, If(FormCDMA1X_PhoneT2Ptr Is Nothing, Nothing, FormCDMA1X_PhoneT2Ptr.comboNVAccess), If(FormCDMA1X_FTM1_6050Ptr Is Nothing, Nothing, FormCDMA1X_FTM1_6050Ptr.comboNVAccess)}
                If Combo IsNot Nothing Then
                    Combo.Items.Clear()
                    Combo.Items.AddRange(Items.ToArray())
                End If
            Next
            ' The flag is set only when the whole load got through without an exception.
            NV_Selections_Loaded = True
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Scans every .txt file that Dir$ returns in the application folder. The first row whose
    ''' second field equals SeemNumber and whose first field starts with a letter gives the name.
    ''' </summary>
    Public Function Find_Seem_Name(ByVal SeemNumber As Object) As String
        'the name of a SEEM/NV number from the tables in the application folder (Name,Number,...)
        Dim Fields() As String
        Dim FileName As String
        Try
            FileName = Dir$(RCAppPath & "\*.txt")
            Do While FileName <> ""
                For Each Line As String In IO.File.ReadAllLines(RCAppPath & "\" & FileName)
                    Fields = Split(Line, ",")
                    ' The letter test skips header or numeric rows that happen to share the
                    ' number.
                    If UBound(Fields) >= 1 AndAlso Trim(Fields(1)) = Trim(CStr(SeemNumber)) AndAlso Trim(Fields(0)) Like "[A-Za-z]*" Then Return Trim(Fields(0))
                Next
                ' Calling Dir$ with no argument continues the same *.txt search until it returns
                ' an empty string.
                FileName = Dir$()
            Loop
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
        ' Reached when no file matches or an error was reported. Callers therefore always get a
        ' string.
        Return "UNKNOWN"
    End Function

    ''' <summary>
    ''' HeaderForm is late-bound and must offer Text and SaveFile, as a RichTextBox does.
    ''' </summary>
    Public Sub SaveDisplayToFileRTF(ByRef HeaderForm As Object, Optional ByVal FilterIndex As Integer = 3, Optional ByRef FileNamee As String = "")
        'Purpose: saves a text box to a file the user picks (or FileNamee): .txt as text, else as RTF
        Dim FileName As String
        Try
            FileName = FileNamee
            ' With a name passed in, no dialog is shown, and the FilterIndex argument (3 by
            ' default) decides the format.
            If FileName = "" Then
                FormGeneralPtr.SaveFileDialog1.Filter = "All Files (*.*)|*.*|Text Files (*.txt)|*.txt|Rich Text Files (*.rtf)|*.rtf"
                FormGeneralPtr.SaveFileDialog1.FilterIndex = FilterIndex
                FormGeneralPtr.SaveFileDialog1.DefaultExt = ".rtf"
                FormGeneralPtr.SaveFileDialog1.FileName = ""
                FormGeneralPtr.SaveFileDialog1.Title = "Save to File"
                FormGeneralPtr.SaveFileDialog1.OverwritePrompt = True
                FormGeneralPtr.SaveFileDialog1.ShowDialog()
                FileName = FormGeneralPtr.SaveFileDialog1.FileName
                If FileName = "" Then Exit Sub
                ' The filter the user ended on replaces the argument, so choosing "Text Files"
                ' saves plain text whatever the extension.
                FilterIndex = FormGeneralPtr.SaveFileDialog1.FilterIndex
            End If
            Try
                ' Any name containing ".TXT" in any case, or filter 2, gets plain text. Everything
                ' else goes through SaveFile.
                If InStr(1, UCase(FileName), ".TXT") > 0 Or FilterIndex = 2 Then
                    IO.File.WriteAllText(FileName, HeaderForm.Text)
                Else
                    HeaderForm.SaveFile(FileName)
                End If
            Catch
                ' Write failures show only this message. Errors outside the write still go to
                ' ErrorHandler.
                IntResponse = MsgBox("Error while saving data to file.", MsgBoxStyle.Critical, "Error")
            End Try
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Kept as a named entry point. The work is done in UpdateCommModePostTabChange.
    ''' </summary>
    Public Sub Update1XHeader()
        'brings the CDMA1X header's mode in line with the page shown
        UpdateCommModePostTabChange()
    End Sub

    Public Sub CDMA_CPModeAMPS()
        SetCDMACPMode(0)
    End Sub

    Public Sub CDMA_CPMode800()
        SetCDMACPMode(1)
    End Sub

    Public Sub CDMA_CPMode1900()
        SetCDMACPMode(2)
    End Sub

    ''' <summary>
    ''' Mode is sent as "0" followed by its digit, for example 2 gives "02".
    ''' </summary>
    Private Sub SetCDMACPMode(ByVal Mode As Short)
        'CP_MODE 00 = AMPS, 01 = CDMA 800, 02 = CDMA 1900; the CDMA header's buttons show the mode
        Try
            CommP2K("CP_MODE", AnsP2K, "0" & Mode, "", True)
            ' The stored mode and button colours follow the request whatever AnsP2K holds after
            ' the call.
            CDMA_Cpmode = Mode
            If FormCDMA_HeaderPtr Is Nothing Then Exit Sub ' the CDMA1X pages have no such header
            ' Only the button for the chosen mode turns green. The other two go back to
            ' ButtonColorOrig.
            FormCDMA_HeaderPtr.cmdCpmodeAmps.BackColor = IIf(Mode = 0, ButtonColorGreen, ButtonColorOrig)
            FormCDMA_HeaderPtr.cmdCpmodeCDMA800.BackColor = IIf(Mode = 1, ButtonColorGreen, ButtonColorOrig)
            FormCDMA_HeaderPtr.cmdCpmodeCDMA1900.BackColor = IIf(Mode = 2, ButtonColorGreen, ButtonColorOrig)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The command data is "00", the parameter byte, the record byte, and for Set the data to
    ''' write. For example parameter "5B" gives the prefix "005B".
    ''' </summary>
    Public Sub PHASE_Command(ByVal FormPtr As Object)
        'PHASE Get/Set of the parameter picked in FormPtr.comboPhase ("5B - ...") and record FormPtr.txtRecordNumber, data in txtPhaseData
        Dim PHASEData As String
        Dim RecordNumber As Integer
        Dim RecordBits As String
        Dim TextBoxData As String
        Dim Row As Integer
        Dim j As Integer
        Try
            If FormPtr.comboPhase.SelectedIndex = -1 Then
                IntResponse = MsgBox("Not a Valid Selection for PHASE Parameter", MsgBoxStyle.Critical, "Error")
                Exit Sub
            ElseIf Mid(FormPtr.comboPhase.Text, 1, 2) = "99" Then
                InputAnswer = InputBox("Enter PHASE Parameter (1 Byte Hex)", "PHASE Parameter Manual Entry")
                If Len(InputAnswer) <> 2 Then Exit Sub
                PHASEData = "00" & InputAnswer
            Else
                PHASEData = "00" & Mid(FormPtr.comboPhase.Text, 1, 2)
            End If
            ' The record byte (as on Form3GSM_GSM_1): the action bits (Set 00, Get 01), three bits of
            ' the record number, then 000 for records up to 7 or 100 above; record 3 Get is 58.
            RecordNumber = CInt(Val(FormPtr.txtRecordNumber.Text))
            ' Only the upper bound is checked here. Record 9, for instance, passes and gets the
            ' "100" suffix below.
            If RecordNumber > 15 Then
                IntResponse = MsgBox("Invalid PHASE Record Number.  Must be between 0 and 15.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
            ' Characters 14 to 16 of Dec2Bin's string are taken as the three record bits.
            RecordBits = Mid(Dec2Bin(RecordNumber), 14, 3) & IIf(RecordNumber <= 7, "000", "100")
            If FormPtr.optPhaseSet.Checked Then
                TextBoxData = FormPtr.txtPhaseData.Text
                ' With formatting unchecked, spaces and line breaks are removed. This lets text
                ' laid out by a Get be sent back as plain hex.
                If FormPtr.chkPhaseFormatting.Checked = False Then TextBoxData = Replace(Replace(Replace(TextBoxData, " ", ""), vbCr, ""), vbLf, "")
                CommP2K("PHASE", AnsP2K, PHASEData & Dec2Hex(Bin2Dec("00" & RecordBits), 1) & TextBoxData, "", True)
            ElseIf FormPtr.optPhaseGet.Checked Then
                CommP2K("PHASE", AnsP2K, PHASEData & Dec2Hex(Bin2Dec("01" & RecordBits), 1), HexOut, True)
                If HexOut <> "" Then
                    ' The first two characters of the reply are dropped before display.
                    HexOut = Mid(HexOut, 3)
                    FormPtr.txtPhaseData.Text = ""
                    If FormPtr.chkPhaseFormatting.Checked = False Then
                        'rows of 16 bytes, in groups of 2 bytes
                        For Row = 1 To Len(HexOut) Step 32
                            For j = Row To Math.Min(Row + 31, Len(HexOut)) Step 4
                                FormPtr.txtPhaseData.Text = FormPtr.txtPhaseData.Text & Mid(HexOut, j, 4) & IIf(j + 4 <= Math.Min(Row + 31, Len(HexOut)), "  ", vbCrLf)
                            Next j
                        Next Row
                    Else
                        FormPtr.txtPhaseData.Text = HexOut
                    End If
                End If
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' A cancelled dialog leaves the previous FlexName in place.
    ''' </summary>
    Public Sub BrowseFlex()
        'pick the flex file (.hs) that Flex sends
        Try
            FormGeneralPtr.OpenFileDialog1.Filter = "Flex Files (*.hs)|*.hs"
            FormGeneralPtr.OpenFileDialog1.FilterIndex = 1
            FormGeneralPtr.OpenFileDialog1.FileName = ""
            FormGeneralPtr.OpenFileDialog1.Title = "Browse for Flex File"
            FormGeneralPtr.OpenFileDialog1.ShowDialog()
            If FormGeneralPtr.OpenFileDialog1.FileName <> "" Then FlexName = FormGeneralPtr.OpenFileDialog1.FileName
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Public Function Flex(ByVal IgnoreFails As Boolean, ByVal LogFails As Boolean) As Boolean
        'Sends each line of the flex file FlexName (4 hex digits opcode, then its data) as an OPCODE= command
        'to the radio. A failure is listed in FormFlex's txtFails when LogFails; it stops the flexing
        'unless IgnoreFails. Returns True when no line failed.
        Dim Lines() As String
        Dim i As Integer
        ' The result starts True and is cleared by the first failed line or an exception.
        Flex = True
        Try
            Lines = IO.File.ReadAllLines(FlexName)
            If FormFlexPtr IsNot Nothing Then
                ' The maximum is at least 1 so an empty file still gives the progress bar a valid
                ' range. Value later goes up to Lines.Length.
                FormFlexPtr.prgFLEX.Maximum = Math.Max(1, Lines.Length)
                FormFlexPtr.prgFLEX.Visible = True
                FormFlexPtr.lblFLEX.Visible = True
            End If
            For i = 0 To UBound(Lines)
                If Trim(Lines(i)) <> "" Then
                    ' Lines are trimmed first. For example "1234ABCD" sends "OPCODE=1234" with
                    ' data "ABCD".
                    CommP2K("OPCODE=" & Mid(Trim(Lines(i)), 1, 4), AnsP2K, Mid(Trim(Lines(i)), 5), HexOut, True)
                    If AnsP2K <> TCStatusP2K.TCSuccess_NoDataP2K And AnsP2K <> TCStatusP2K.TCSuccess_DataP2K Then
                        Flex = False
                        ' The number logged is 1-based, and the untrimmed line is shown.
                        If LogFails And FormFlexPtr IsNot Nothing Then FormFlexPtr.txtFails.AppendText("Line " & (i + 1) & ": " & Lines(i) & vbCrLf)
                        If Not IgnoreFails Then Exit For
                    End If
                End If
                If FormFlexPtr IsNot Nothing Then
                    FormFlexPtr.prgFLEX.Value = i + 1
                    FormFlexPtr.lblCount.Text = (i + 1) & " of " & Lines.Length
                End If
                ' DoEvents after each line keeps the progress display and the form responsive
                ' during a long flex.
                Application.DoEvents()
            Next i
            If FormFlexPtr IsNot Nothing Then
                FormFlexPtr.prgFLEX.Visible = False
                FormFlexPtr.lblFLEX.Visible = False
            End If
        Catch ex As Exception
            Flex = False
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Function

    ''' <summary>
    ''' The clicked item's Index selects both the DLL pointer and the thread slot. The menu order
    ''' must match the ApplicationThreadDllPointer order.
    ''' </summary>
    Public Sub RunApp_Click(ByVal sender As Object, ByVal e As EventArgs)
        'Common Applications item: starts the applet whose title was clicked (PopulateAppsList's order)
        Dim Index As Integer
        Try
            Index = CType(sender, MenuItem).Index
            'the applet shows its window modally, so it runs on its own thread
            RunApplicationThreadClassPointer = New ClassLaunchApplication
            RunApplicationThreadClassPointer.EnginePointer = EnginePtr
            RunApplicationThreadClassPointer.DllPointer = ApplicationThreadDllPointer(Index)
            'under Mono a window on a second UI thread hangs when it scrolls (X11 ScrollWindow), so there it runs on this one
            If Type.GetType("Mono.Runtime") IsNot Nothing Then
                RunApplicationThreadClassPointer.LaunchApplication()
                Exit Sub
            End If
            ApplicationThread(Index) = New System.Threading.Thread(AddressOf RunApplicationThreadClassPointer.LaunchApplication)
            ' Windows Forms needs a single-threaded apartment on the thread that shows the
            ' applet's window.
            ApplicationThread(Index).SetApartmentState(System.Threading.ApartmentState.STA)
            ApplicationThread(Index).Start()
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Buttons 1 to 24 each read four settings: name, script path, type and colour. Defaults are
    ''' "Blank", "&lt;NONE&gt;", "P2K" and "Default".
    ''' </summary>
    Public Sub CreateCustomButtons()
        'the 24 custom buttons of FormCustomButtons, from the CustomButtons settings
        Dim i As Integer
        Try
            ' Old buttons are removed first, so reloading does not stack duplicate controls or
            ' Click handlers.
            ClearCustomButtons()
            For i = 1 To 24
                ArrayCustomButtons(i, 1) = GetSetting("RadioComm", "CustomButtons", "Button" & i & "_Name", "Blank")
                ArrayCustomButtons(i, 2) = GetSetting("RadioComm", "CustomButtons", "Button" & i & "_ScriptPath", "<NONE>")
                ArrayCustomButtons(i, 3) = GetSetting("RadioComm", "CustomButtons", "Button" & i & "_Type", "P2K")
                ArrayCustomButtons(i, 4) = GetSetting("RadioComm", "CustomButtons", "Button" & i & "_Color", "Default")
                Button(i) = New System.Windows.Forms.Button
                Button(i).Name = "cmdCustButton" & i
                Button(i).Text = ArrayCustomButtons(i, 1)
                ' Buttons are 21 pixels high and spaced 21 apart, so they stack with no gap.
                ' Button 1 sits at y 196 and button 24 at y 679.
                Button(i).Location = New System.Drawing.Point(2, 175 + i * 21)
                Button(i).Size = New System.Drawing.Size(86, 21)
                Select Case ArrayCustomButtons(i, 4)
                    Case "Blue" : Button(i).BackColor = ButtonColorBlue
                    Case "Green" : Button(i).BackColor = ButtonColorGreen
                    Case "Red" : Button(i).BackColor = ButtonColorRed
                    Case "Yellow" : Button(i).BackColor = ButtonColorYellow
                    Case "Cyan" : Button(i).BackColor = ButtonColorCyan
                    Case "Purple" : Button(i).BackColor = ButtonColorPurple
                    Case "Orange" : Button(i).BackColor = ButtonColorOrange
                    ' "Default" and any unknown colour name fall back to ButtonColorOrig.
                    Case Else : Button(i).BackColor = ButtonColorOrig
                End Select
                ' All buttons share one handler. It can tell them apart by their cmdCustButtonN
                ' names.
                AddHandler Button(i).Click, AddressOf FormCustomButtonsPtr.cmdCustButton_Click
                FormCustomButtonsPtr.Controls.Add(Button(i))
            Next i
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Public Sub ClearCustomButtons()
        Dim i As Integer
        Try
            For i = 1 To 24
                ' Empty slots are skipped, so this can be called before any buttons exist.
                If Button(i) IsNot Nothing Then
                    FormCustomButtonsPtr.Controls.Remove(Button(i))
                    Button(i).Dispose()
                    Button(i) = Nothing
                End If
            Next i
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Public Sub RunScript(ByVal Caller As String, ByVal ScriptPath As String, ByVal TimeDelay As Double, ByVal ScriptType As String, ByVal ReturnToListview As Boolean)
        'Runs a test command script (.tcs, lines "Kind,Field1,Field2" as SaveTestScript writes them)
        'ScriptNumberOfTimesToRun times. A line of another kind is a command "Cmd,HexIn" for the
        'ScriptType driver. With ScriptLogFileType BASIC or COMPLETE a log goes beside the script.
        Dim i As Integer
        Dim LogFile As String = ""
        Try
            ' StopScript and the fail count are reset for each run. Failures add up across all
            ' ScriptNumberOfTimesToRun passes.
            StopScript = False
            ScriptFailCount = 0
            If ScriptLogFileType <> "NONE" Then
                ' The log sits beside the script with its extension replaced, so "tests\a.tcs"
                ' gives "tests\a.log". WriteAllText starts a new log on each run.
                LogFile = Mid(ScriptPath, 1, Len(ScriptPath) - Len(IO.Path.GetExtension(ScriptPath))) & ".log"
                IO.File.WriteAllText(LogFile, Caller & " " & ScriptPath & " " & Now & vbCrLf)
            End If
            ' START_OF_SCRIPT and END_OF_SCRIPT wrap all passes, not each one.
            CommP2K("START_OF_SCRIPT", AnsP2K, "", "", False)
            For i = 1 To ScriptNumberOfTimesToRun
                If FormTestCommandScriptPtr IsNot Nothing Then FormTestCommandScriptPtr.lblCurrentLoopCount.Text = CStr(i)
                RunScriptFile(ScriptPath, TimeDelay, ScriptType, LogFile)
                ' A stop from the UI or from a failed line under ScriptStoponFail ends the
                ' remaining passes.
                If StopScript Then Exit For
            Next i
            CommP2K("END_OF_SCRIPT", AnsP2K, "", "", False)
            If ScriptFailCount = 0 Then
                PrintStatus("Script " & ScriptPath & " complete.  No failures.", 1)
            Else
                PrintStatus("Script " & ScriptPath & " complete.  Failures: " & ScriptFailCount, 2)
            End If
            ' The final count is written last, after the status line.
            If LogFile <> "" Then IO.File.AppendAllText(LogFile, "Failures: " & ScriptFailCount & vbCrLf)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Runs one script file line by line. It updates ScriptFailCount and StopScript for RunScript
    ''' and appends to LogFile when one is set.
    ''' </summary>
    Private Sub RunScriptFile(ByVal ScriptPath As String, ByVal TimeDelay As Double, ByVal ScriptType As String, ByVal LogFile As String)
        Dim Lines() As String
        Dim Fields() As String
        Dim Pass As Boolean
        Dim Data As String = ""
        Dim Results As Object
        Dim i As Integer
        Lines = IO.File.ReadAllLines(ScriptPath)
        For i = 0 To UBound(Lines)
            If StopScript Then Exit Sub
            If Trim(Lines(i)) = "" Then Continue For
            ' Appending ",," makes Fields(1) and Fields(2) always exist. For example "WAIT,500"
            ' splits into "WAIT", "500", "" and "".
            Fields = Split(Lines(i) & ",,", ",")
            ' HexOut is cleared so the log line shows only this command's reply.
            HexOut = ""
            Select Case UCase(Trim(Fields(0)))
                Case "P2K"
                    CommP2K(Fields(1), AnsP2K, Fields(2), HexOut, True)
                    Pass = (AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Or AnsP2K = TCStatusP2K.TCSuccess_DataP2K)
                Case "QC"
                    CommQC(Fields(1), AnsQC, Fields(2), HexOut, True)
                    Pass = AnsQC
                Case "WAIT"
                    ' WAIT counts milliseconds, so 500 becomes a 0.5 second Wait_Monitor delay
                    ' that a stop can cut short.
                    Wait_Monitor(Val(Fields(1)) / 1000)
                    Pass = True
                Case "UNSOLPOLL_P2K", "UNSOLPOLL_QC"
                    If UCase(Trim(Fields(0))) = "UNSOLPOLL_P2K" Then CommP2KPtr.Port_Polling(Data) Else CommQCPtr.Port_Polling(Data)
                    PrintStatus("Polling Data: " & Data, 1)
                    HexOut = Data
                    ' A poll passes only if it returned some data.
                    Pass = (Data <> "")
                Case "FILE"
                    ' A nested file shares this run's delay and log, and its failures are counted
                    ' inside it. The FILE line itself counts as passed.
                    RunScriptFile(Fields(1), TimeDelay, ScriptType, LogFile)
                    Pass = True
                Case "PROMPT"
                    IntResponse = MsgBox(Fields(1), MsgBoxStyle.Information, "Test Command Script")
                    Pass = True
                Case "USBFINDDEVICE"
                    Results = 0
                    FindDevice(UCase(Fields(1)) = "TRUE", Results)
                    Pass = (Results = 1)
                Case "FLEX"
                    FlexName = Fields(1)
                    ' A flex from a script stops at its first failed line and records nothing in
                    ' FormFlex's fail list.
                    Pass = Flex(False, False)
                Case "FLASH"
                    Pass = (CommP2KPtr.USB_FlashFile(Fields(1)) = 1)
                Case Else
                    ' Unknown kinds are treated as commands for the ScriptType driver. Fields(0)
                    ' is the command and Fields(1) the data, so Fields(2) is ignored there.
                    Select Case ScriptType
                        Case "P2K"
                            CommP2K(Trim(Fields(0)), AnsP2K, Fields(1), HexOut, True)
                            Pass = (AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Or AnsP2K = TCStatusP2K.TCSuccess_DataP2K)
                        Case "QC"
                            CommQC(Trim(Fields(0)), AnsQC, Fields(1), HexOut, True)
                            Pass = AnsQC
                        Case Else
                            PrintStatus("Unknown script line: " & Lines(i), 2)
                            Pass = False
                    End Select
            End Select
            If Not Pass Then
                ScriptFailCount += 1
                ' StopScript is checked at the top of the next line and in Wait_Monitor, so the
                ' run ends soon after this point.
                If ScriptStoponFail Then StopScript = True
            End If
            'BASIC logs the failures only, COMPLETE every line with its result
            If LogFile <> "" And (ScriptLogFileType = "COMPLETE" Or Not Pass) Then IO.File.AppendAllText(LogFile, IIf(Pass, "PASS, ", "FAIL, ") & Lines(i) & ", " & HexOut & vbCrLf)
            ' The delay follows every line, whether it passed or failed.
            If TimeDelay > 0 Then Wait_Monitor(TimeDelay)
        Next i
    End Sub

End Module
