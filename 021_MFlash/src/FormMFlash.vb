Imports System.Windows
Imports System.IO
Imports System.Threading
Imports Microsoft.Win32
Imports System.Runtime.InteropServices

Partial Public Class FormMFlash

    ''' <summary>
    ''' The title bar reads MFlashVersion after MFlashGetVersion and StripVersion have run.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' An empty text box leaves the start button disabled, because Nothing and "" compare equal
        ' in Visual Basic. It stays disabled until FileStatusThread, GetDeviceInfo or WndProc
        ' enables it.
        If TextBoxFlashFile.Text = Nothing Then
            ButtonStartFlash.Enabled = False
        End If
        'Get the M-Flash Version Strings
        ModuleGlobalVariables.MFlashGetVersion(MFlashAPIVersion)
        StripVersion(MFlashVersion)
        Me.Text = "M-Flash v" + MFlashVersion
    End Sub

#Region "Delegate Class Definitions"


    ''' <summary>
    ''' Abstract holder for an OpenFileDialog instance; being MustInherit, it can only be used
    ''' through a derived class.
    ''' </summary>
    Public MustInherit Class OpenImageDialog

        Public openImageFile As New System.Windows.Forms.OpenFileDialog

    End Class

    Public Delegate Sub SetMflashRunStatus(ByVal RunStatus As Boolean)
    Public Delegate Sub SetThreadRunStatus(ByVal ThreadStatus As Boolean)

    ''' <summary>
    ''' These delegates let the *Safe setters call themselves again on the UI thread. Invoke needs
    ''' only a matching parameter list, so a setter may use any delegate with the same signature,
    ''' whatever its name.
    ''' </summary>
    Public Delegate Sub SetDevVersButtonStatusDelegate(ByVal BtnStatus As Boolean)
    Public Delegate Sub SetFlashButtonStatusDelegate(ByVal BtnStatus As Boolean)
    Public Delegate Sub SetBrowseButtonStatusDelegate(ByVal BtnStatus As Boolean)
    Public Delegate Sub SetLabelStatus1TextDelegate(ByVal text As String)
    Public Delegate Sub SetPictureBox1Delegate(ByVal PBColor As Color)
    Public Delegate Sub SetFileInfoTextDelegate(ByVal TextStr As String)
    Public Delegate Sub SetDevInfoTextDelegate(ByVal TextStr As String)
    ''' <summary>
    ''' Carries the three arguments of SetWinStatusSafe, so a worker thread can pass them through
    ''' Invoke as an object array in the same order.
    ''' </summary>
    Public Delegate Sub SetWinStatusDelegate(ByVal statusType As Integer, ByVal strStatus As String, ByVal addNewln As Boolean)

#End Region

#Region "Form1 Main & Event Functions"

    ''' <summary>
    ''' Load does the one-time setup in this order: object init, J# check, argument parsing, file
    ''' validation in command-line mode, then thread start and library init, but only when no file
    ''' error was found. Any exception goes to ErrorHandler and skips the rest of Load.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try

            Dim n As Integer
            Dim OpVersion As String
            Dim regKey, newKey As RegistryKey
            Dim skModuleName As String
            Dim i As Integer
            Dim curParam As String
            Dim statusMsg As String
            Dim lsFlag As Boolean
            Dim errorExit As Boolean
            Dim fileError As Boolean
            Dim ToolTip1 As New ToolTip()
            Dim ToolTip2 As New ToolTip()
            Dim ToolTip3 As New ToolTip()
            Dim ToolTip4 As New ToolTip()
            Dim ToolTip5 As New ToolTip()
            'name of associated key to parse

            'Establish the M-Flash PID Name streams
            lsFlag = False
            n = 0
            errorExit = False
            fileError = False
            Dim keyName As String = _
                "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall"

            'Initialize the classes for the pertinent Form1 functionality
            Call InitializeObjects()

            RichTextBoxStatus.BackColor = System.Drawing.Color.White
            RichTextBoxDevInfo.BackColor = System.Drawing.Color.White
            RichTextBoxFileInfo.BackColor = System.Drawing.Color.White

            'Determine if the MS J-Sharp Redistributable Files Exist
            regKey = Registry.LocalMachine.OpenSubKey(keyName)

            ' Stops at the first uninstall entry whose DisplayName matches exactly. Entries
            ' without a DisplayName give Nothing and do not match.
            ' No uninstall key (as on a machine without the package list) leaves the default False.
            If regKey IsNot Nothing Then
            ' If a listed subkey cannot be opened, newKey is Nothing and GetValue throws, which
            ' ends Load in the Catch below.
            For Each skModuleName In regKey.GetSubKeyNames()
                newKey = regKey.OpenSubKey(skModuleName)
                OpVersion = newKey.GetValue("DisplayName")
                newKey.Close()
                If (OpVersion = "Microsoft Visual J# 2.0 Redistributable Package") Then
                    MSJSharpRedistFound = True
                    Exit For
                End If
            Next
            regKey.Close()
            End If

            'Evaluate the Command Line options that have been used to open the application
            CommandArgs = Environment.GetCommandLineArgs()
            If (CommandArgs.Length > 2) Then

                ' The download options add up as bit values: -cd 1, -dw 2, -rd 4, so "-cd -rd"
                ' gives 5. Repeating an option adds it again, so "-cd -cd" gives 2.
                mFlashOpts = 0

                'Evaluate the passed arguments
                For i = 1 To (CommandArgs.Length - 1)
                    curParam = CommandArgs(i)

                    ' An unrecognised argument matches no Case and is skipped without a message.
                    Select Case curParam
                        Case "-cd"
                            'Perform a clean download flash
                            mFlashOpts += 1
                        Case "-cf"
                            ' WndProc reads autoClose after "Flash complete" in CmdLineMode 4 to
                            ' print the result and close.
                            autoClose = True
                            'No unknown aknowledgement required
                        Case "-dw"
                            'Perform a DW Download
                            mFlashOpts += 2
                        ' Raising the For counter here takes the following argument as the file
                        ' name. For the arguments -f a.sbf -nd, i moves from 1 to 2 to read a.sbf,
                        ' and the next pass handles -nd at 3.
                        Case "-f"
                            'File Download type parameters.  Next argument
                            'will contain the file name
                            i += 1
                            ' When -f is the last argument, only the message box appears;
                            ' FlashFile keeps its earlier value.
                            If (i >= (CommandArgs.Length)) Then
                                'Error in the command args as there are no more
                                statusMsg = "Error sending the correct parameters to M-Flash." & vbCrLf
                                statusMsg += "A '-f' option was requested without a corresponding" & vbCrLf
                                statusMsg += "flash file. Please verify the command line arguments" & vbCrLf
                                statusMsg += "being passed to M-Flash are correct."
                                MessageBox.Show(statusMsg, _
                                "M-Flash.exe Command Line Error", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Exclamation, _
                                MessageBoxDefaultButton.Button1, _
                                MessageBoxOptions.DefaultDesktopOnly)

                            Else
                                'File name passing occuring with next pass through
                                FlashFile = CommandArgs(i)

                            End If
                        Case "-ls"
                            'Implement the logging functions later
                            lsFlag = True
                        Case "-nd"
                            noDialog = True
                        Case "-rd"
                            'Perform a Ram Downloader Download
                            mFlashOpts += 4

                    End Select 'Select CurParam
                Next
                ' Command-line mode is entered for any qualifying argument list, even if -f was
                ' missing or had no file after it.
                CmdLineMode = 1
            End If

            If (CmdLineMode = 1) Then


                ' Dir returns the matched file name or an empty string, and an empty string equals
                ' Nothing in a Visual Basic comparison, so a missing or unreadable path takes the
                ' error branch. SelectFile later checks the same checkFile value and closes the
                ' form when it is empty.
                checkFile = Dir(FlashFile, vbNormal)
                If (checkFile = Nothing) Then
                    System.Console.Write("ANS=0|ERROR_1=Flashfile: {0} has " & _
                    "either invalid permissions or cannot be loaded.", FlashFile)
                    ' Only a missing file sets errorExit, which closes the form at the end of
                    ' Load. The other two file errors set only fileError, which leaves the window
                    ' open with no threads started and the library not initialised.
                    errorExit = True
                    fileError = True
                Else

                    ' The name is lowered once here, so the extension tests below, and later in
                    ' SelectFile, match however the caller cased it.
                    FlashFile = FlashFile.ToLower
                    If (FlashFile.EndsWith(".shx") _
                    Or FlashFile.EndsWith(".sbf") _
                    Or FlashFile.EndsWith(".gz") _
                    Or FlashFile.EndsWith(".zip")) Then
                        ' In command-line mode this J# check applies to all four accepted
                        ' extensions, not only the compressed ones.
                        If Not (MSJSharpRedistFound) Then
                            System.Console.Write("ANS=0|ERROR_1=Flashfile: {0} This machine does not " & _
                        "support compressed flash files.  Must install the MS J# 2.0 Redistributable Package.", FlashFile)
                            errorExit = False
                            fileError = True
                        End If

                    Else
                        'Unrecognized file extension or invalid file format.
                        System.Console.Write("ANS=0|ERROR_1=Flashfile: {0} Is not a valid flash file image. " & _
                        "Missing .sbf or .shx extension.", FlashFile)
                        errorExit = False
                        fileError = True


                    End If

                End If
            End If

            If Not (fileError) Then
                ToolTip1.SetToolTip(ButtonClearMsgs, "Clear All Status Messages / Reset Display")
                ToolTip2.SetToolTip(ButtonClose, "Close the M-Flash Application")
                ToolTip3.SetToolTip(ButtonStartFlash, "Start Flashing Connected Devices")
                ToolTip4.SetToolTip(ButtonBrowse, "Select Flash File for Flashing")


                'Set the application state variable. The application is now running
                AppRunning = True
                ' With AppRunning now True, DeviceStatusThread can loop and the guarded setters
                ' will write to the controls.
                AppThrdFlag = True

                'Execute the first pass at launching the device monitoring thread
                StatusFlag = 2

                'Create the DeviceInfo Thread
                DeviceInfoThreadStart = New ThreadStart(AddressOf DeviceStatusThread)
                DeviceInfoThread = New Thread(DeviceInfoThreadStart)
                ' Started once Load has returned: until then (under Mono) the form does not yet
                ' report calls from other threads as needing Invoke.
                Me.BeginInvoke(New MethodInvoker(AddressOf DeviceInfoThread.Start))

                'Initialize the MFlash Object
                'Kill the logging abilities now
                If (CmdLineMode <> 1) Then mFlashOpts = 1
                ' Outside command-line mode, the options were set to 1 just above, which is the
                ' same value a lone -cd produces.
                MFlashInit()
                MFlashSetOptions(mFlashOpts)
                ' With -ls the logger is switched on directly. Ticking CheckBoxWarns then raises
                ' CheckedChanged, which calls MFlashSetLogger(True) a second time.
                If (lsFlag = True) Then
                    MFlashSetLogger(True)
                    CheckBoxWarns.Checked = True
                End If

                If (CmdLineMode = 1) Then
                    ' In command-line mode the file named by -f is processed at once, without the
                    ' open dialog.
                    Call SelectFile()
                End If
            End If

            If (errorExit = True) Then
                ' Load closes the form from inside only in the missing-file case reported on the
                ' console above.
                MyBase.Close()
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Runs on Closing for every close path (buttons, command-line exits and the title bar).
    ''' Clearing AppRunning first ends the device loop and silences the guarded setters before
    ''' MFlashClose. The End statement then stops the process outright, so worker threads cannot
    ''' keep it alive.
    ''' </summary>
    Private Sub Form1_Unload(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            AppRunning = False
            'Allow the system to destroy the main object reference
            Call MFlashClose()

            End
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

#Region "Form1 Flash Initiation Functions"

    ''' <summary>
    ''' Called from the start button on the UI thread, and from DeviceStatusThread in command-line
    ''' mode 3. It locks the buttons, sets StatusFlag to 3 while MFlashInitDevs switches the device,
    ''' then sets 1 before MFlashStartFlash begins. Completion and errors arrive later through
    ''' WndProc, which re-enables the buttons; the return values are not inspected here.
    ''' </summary>
    Private Sub StartFlashing()
        Try
            Dim RetVal As Integer
            Dim CurDevTrans As Integer
            Dim winStatus As String

            CurDevTrans = 0
            SetFlashButtonSafe(False)
            SetStatus1TextSafe("Switching device into flash mode")

            'Begin Flash Process
            StatusFlag = 3
            ' Clearing SwitchFlag and flashFail lets the device thread's flash-mode check and
            ' WndProc's failure handling start fresh for this run.
            SwitchFlag = False
            flashFail = False
            ' Within this form StatusFlag is 3 only during this call, so DeviceStatusThread's
            ' flash-mode branch can act only while MFlashInitDevs is running.
            RetVal = MFlashInitDevs(CurDevTrans)
            'Initiate the MFlash background thread on all connected devices
            StatusFlag = 1
            winStatus = "Flashing device..."
            ' Status type 3 paints the status box light gray.
            SetWinStatusSafe(3, winStatus, True)
            SetFlashButtonSafe(False)
            SetDevInfoButtonSafe(False)
            SetBrowseButtonSafe(False)
            RetVal = MFlashStartFlash(CurDevTrans)
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub
    ''' <summary>
    ''' Picks the flash file, either from the command line or from an open dialog, and unpacks
    ''' .gz/.zip archives when J# is present. It then shows the name and hands the file to
    ''' MFlashInitFiles, with FileStatusThread polling the result. Cancelling the dialog or
    ''' rejecting a compressed file returns before anything is processed. Clearing FlashFile on
    ''' rejection keeps GetDeviceInfo from enabling the start button.
    ''' </summary>
    Private Sub SelectFile()
        Try

            'Variable Declarations
            Dim retVal As Long
            Dim dialogRes As DialogResult
            Dim winStatus As String

            If (CmdLineMode = 1) Then
                'Determine if the file exists first
                If (checkFile = Nothing) Then
                    ' Load set checkFile from Dir; an empty value means the -f file was not found.
                    Me.Close()
                    Exit Sub
                End If
            Else

                'Select the Flash Application to Open
                If (MSJSharpRedistFound) Then
                    ' Compressed archives appear in the filter only when Load found J#. "All
                    ' Files" still lets the user pick any name, so the extension is checked again
                    ' below.
                    OpenFlashFileDialog.Filter = "Flash Files (*.sbf;*.shx;*.gz;*.zip)|*.sbf;*.shx;*.gz;*.zip|" & _
                    "All Files (*.*)|*.*"
                Else
                    OpenFlashFileDialog.Filter = "Flash Files (*.sbf;*.shx)|*.sbf;*.shx|" & _
                    "All Files (*.*)|*.*"
                End If

                dialogRes = OpenFlashFileDialog.ShowDialog()
                If (dialogRes = DialogResult.OK) Then
                    FlashFile = OpenFlashFileDialog.FileName
                Else
                    Exit Sub
                End If
            End If

            winStatus = "Selected File and Path: " & FlashFile
            SetWinStatusSafe(2, winStatus, True)

            ' Only compressed extensions need extra work; .sbf, .shx and any other name go
            ' straight to processing.
            If ((FlashFile.EndsWith(".gz")) _
            Or (FlashFile.EndsWith(".zip"))) Then
                'Evaluate if the J# Files Exist. Otherwise error out
                If Not (MSJSharpRedistFound) Then
                    winStatus = _
                    "Compressed files are not supported on this computer.  You must install the Microsoft Visual J# 2.0 Redistributable Package for this functionality."
                    SetWinStatusSafe(2, winStatus, True)
                    FlashFile = ""
                    TextBoxFlashFile.Text = FlashFile
                    Exit Sub
                Else
                    winStatus = _
                    "Uncompressing selected file..."
                    SetWinStatusSafe(2, winStatus, True)
                    ' DoEvents lets the yellow status line paint before UncompressFile blocks the
                    ' UI thread.
                    Application.DoEvents()
                    'Uncompress the file if it was accepted as acompressed archive
                    FlashFile = UncompressFile(FlashFile)
                End If

            End If

            'Assign the file to the dialog display
            TextBoxFlashFile.Text = FlashFile

            'If the file is good, the open up the file for processing
            If Not (FlashFile = Nothing) Then

                winStatus = "Processing flash file..."
                SetWinStatusSafe(2, winStatus, True)

                ' The file is opened through the text box value, which was just set to FlashFile.
                ' The thread below is started whatever retVal holds; FileStatusThread's poll also
                ' ends on a nonzero MFlashFileInfo result.
                retVal = MFlashInitFiles(TextBoxFlashFile.Text, 0)

                'Create the File Processing thread if the file was successfully opened
                FileProcThreadStart = New ThreadStart(AddressOf FileStatusThread)
                FileProcThread = New Thread(FileProcThreadStart)
                Me.BeginInvoke(New MethodInvoker(AddressOf FileProcThread.Start)) ' after Load, as above
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

#Region "Form1 File Selection Button"

    ''' <summary>
    ''' Browse runs SelectFile again, which shows the dialog in interactive mode.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonBrowse.Click
        Try
            SelectFile()
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub
#End Region

#Region "Thread Safe Form Cross-Thread Execution Functions"


    ''' <summary>
    ''' Writes a "File Creation:" line followed by label/value pairs into RichTextBoxFileInfo. It
    ''' bolds each label and sets each value in the regular font by selecting the text just appended
    ''' from the end of the box. attrDescArr and attrArr are read as parallel lists: attrArr needs
    ''' at least as many items as attrDescArr, or the indexing throws into the handler. Neither list
    ''' is changed, despite ByRef.
    ''' </summary>
    Private Sub CreateFileInfoSet(ByVal strBuf As String, ByRef attrDescArr As ArrayList, ByRef attrArr As ArrayList)
        Try

            Dim myFontDataLabel As New System.Drawing.Font( _
                Me.Font, System.Drawing.FontStyle.Bold)

            Dim myFont As New Font( _
                Me.Font, System.Drawing.FontStyle.Regular)

            Dim start As Integer
            Dim i As Integer
            Dim CurAttrDesc As String
            Dim CurAttr As String
            Dim TokenStr As String
            Dim PosIdx As Integer

            RichTextBoxFileInfo.Font = myFontDataLabel
            RichTextBoxFileInfo.ForeColor = System.Drawing.Color.Blue

            'Populate the File Creation Time into the string
            RichTextBoxFileInfo.AppendText( _
                        "File Creation: ")
            ' The box font is already bold, so the label needs no extra styling; only the values
            ' are switched to regular.
            RichTextBoxFileInfo.SelectionStart = 0
            start = RichTextBoxFileInfo.TextLength
            RichTextBoxFileInfo.SelectionLength = start

            TokenStr = GetTokenValue(strBuf, "FILECREATED", "|")
            RichTextBoxFileInfo.AppendText( _
                    TokenStr)
            ' Example: on an empty box the label is 15 characters, so start is 15, and the token
            ' just appended is selected from 15 for its own length and made regular.
            RichTextBoxFileInfo.SelectionStart = start
            start = RichTextBoxFileInfo.TextLength
            RichTextBoxFileInfo.SelectionLength = _
                TokenStr.Length
            RichTextBoxFileInfo.SelectionFont = myFont

            'Iterate through the ArrayList
            i = 0
            PosIdx = 0
            For Each CurAttrDesc In attrDescArr

                CurAttr = attrArr(i)

                RichTextBoxFileInfo.AppendText( _
                    CurAttrDesc)

                ' Selecting back from TextLength by the appended length styles exactly the text
                ' just added, wherever the box ended before.
                RichTextBoxFileInfo.SelectionStart = RichTextBoxFileInfo.TextLength - CurAttrDesc.Length
                RichTextBoxFileInfo.SelectionLength = CurAttrDesc.Length
                PosIdx += CurAttrDesc.Length

                RichTextBoxFileInfo.SelectionFont = myFontDataLabel

                RichTextBoxFileInfo.AppendText( _
                    CurAttr)
                RichTextBoxFileInfo.SelectionStart = _
                    RichTextBoxFileInfo.TextLength - CurAttr.Length
                RichTextBoxFileInfo.SelectionLength = CurAttr.Length

                RichTextBoxFileInfo.SelectionFont = myFont
                i += 1


            Next

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub


    ''' <summary>
    ''' Every *Safe setter follows this pattern. From a worker thread InvokeRequired is True, so the
    ''' method calls itself through Invoke on the UI thread and waits. On the UI thread it writes
    ''' the control directly. This setter and SetPictBox1Safe have no AppRunning check and swallow
    ''' every exception.
    ''' </summary>
    Private Sub SetStatus1TextSafe(ByVal text As String)
        Try
            If Me.InvokeRequired Then
                Dim d As New SetLabelStatus1TextDelegate( _
                    AddressOf SetStatus1TextSafe)

                Me.Invoke(d, New Object() {text})
            Else
                LabelStatus1.Text = text
            End If
        Catch ex As Exception
        End Try
    End Sub


    Private Sub SetPictBox1Safe(ByVal ClrBox As Color)
        Try
            If Me.InvokeRequired Then
                Dim d As New SetPictureBox1Delegate( _
                    AddressOf SetPictBox1Safe)

                Me.Invoke(d, New Object() {ClrBox})
            Else
                PictureBox1.BackColor = ClrBox
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Does nothing once AppRunning is False, so workers leave the controls of a closing form
    ''' alone. It has no Try, so an Invoke failure reaches the caller's handler.
    ''' </summary>
    Private Sub SetFlashButtonSafe(ByVal BtnStatus As Boolean)
        If Not (AppRunning) Then
            Return
        End If

        If Me.InvokeRequired Then
            Dim d As New SetFlashButtonStatusDelegate( _
                AddressOf SetFlashButtonSafe)

            Me.Invoke(d, New Object() {BtnStatus})
        Else
            ButtonStartFlash.Enabled = BtnStatus
        End If
    End Sub

    Private Sub SetBrowseButtonSafe(ByVal BtnStatus As Boolean)
        If Not (AppRunning) Then
            Return
        End If

        If Me.InvokeRequired Then
            Dim d As New SetDevVersButtonStatusDelegate( _
                AddressOf SetBrowseButtonSafe)

            Me.Invoke(d, New Object() {BtnStatus})
        Else
            ButtonBrowse.Enabled = BtnStatus
        End If
    End Sub

    Private Sub SetDevInfoButtonSafe(ByVal BtnStatus As Boolean)
        If Not (AppRunning) Then
            Return
        End If

        If Me.InvokeRequired Then
            Dim d As New SetBrowseButtonStatusDelegate( _
                AddressOf SetDevInfoButtonSafe)

            Me.Invoke(d, New Object() {BtnStatus})
        Else
            ' Despite its name, this setter toggles ButtonVersion, the device-info button.
            ButtonVersion.Enabled = BtnStatus
        End If
    End Sub

    Private Sub SetDevInfoTextSafe(ByVal TextStr As String)
        If Not (AppRunning) Then
            Return
        End If

        If Me.InvokeRequired Then
            Dim d As New SetFileInfoTextDelegate( _
                AddressOf SetDevInfoTextSafe)

            Me.Invoke(d, New Object() {TextStr})
        Else
            ' Passing Nothing empties the box, as the device thread does when the device
            ' disconnects.
            RichTextBoxDevInfo.Text = TextStr
        End If
    End Sub

    Private Sub SetFileInfoSafe(ByVal TextStr As String)
        If Not (AppRunning) Then
            Return
        End If

        If Me.InvokeRequired Then
            Dim d As New SetDevInfoTextDelegate( _
                AddressOf SetFileInfoSafe)

            Me.Invoke(d, New Object() {TextStr})
        Else
            RichTextBoxFileInfo.Text = TextStr
        End If
    End Sub


    ''' <summary>
    ''' Status box writer shared by all paths. Types 0 (green), 1 (red), 2 (yellow) and 3 (light
    ''' gray) recolour the box, 10 clears it to white, and any other value keeps the colour. The
    ''' text is appended, plus CR LF when addNewln is True, then the caret is moved to the end and
    ''' scrolled so the newest line stays visible. Exceptions are swallowed, so a failed status
    ''' write never stops its caller.
    ''' </summary>
    Private Sub SetWinStatusSafe(ByVal statusType As Integer, ByVal strStatus As String, ByVal addNewln As Boolean)
        Try
            If Not (AppRunning) Then
                Return
            End If

            If Me.InvokeRequired Then
                Dim d As New SetWinStatusDelegate( _
                    AddressOf SetWinStatusSafe)

                Me.Invoke(d, New Object() {statusType, strStatus, addNewln})
            Else
                ' Returns quietly while the shared form pointer or any of the three text boxes is
                ' not set.
                If (FormMFlashPtr Is Nothing) Then
                    Exit Sub
                End If
                If (RichTextBoxStatus Is Nothing) Then
                    Exit Sub
                End If
                If (RichTextBoxFileInfo Is Nothing) Then
                    Exit Sub
                End If
                If (RichTextBoxDevInfo Is Nothing) Then
                    Exit Sub
                End If

                'Establish the status box color
                Select Case (statusType)
                    Case 0
                        RichTextBoxStatus.BackColor = System.Drawing.Color.LawnGreen
                    Case 1
                        RichTextBoxStatus.BackColor = System.Drawing.Color.Red
                    Case 2
                        RichTextBoxStatus.BackColor = System.Drawing.Color.Yellow
                    Case 3
                        RichTextBoxStatus.BackColor = System.Drawing.Color.LightGray
                    Case 10
                        RichTextBoxStatus.BackColor = System.Drawing.Color.White
                        RichTextBoxStatus.Text = ""
                End Select

                'Concatenate the string
                RichTextBoxStatus.Text += strStatus
                If (addNewln = True) Then
                    RichTextBoxStatus.Text += vbCrLf
                End If


                'Set focus to this window
                RichTextBoxStatus.Focus()

                ' Set the current caret position to the end of the text
                RichTextBoxStatus.SelectionStart = RichTextBoxStatus.TextLength
                ' Scroll the text to the current caret position
                RichTextBoxStatus.ScrollToCaret()

            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Performs one tree step chosen by the shared MF_TREE_VIEW_STATE, with MF_TREE_STR as node
    ''' text and MF_TREE_LEVEL as parent index. FileStatusThread sets these and calls through
    ''' Invoke, which waits, so each value is read before the next is written. State 0 clears the
    ''' tree and opens BeginUpdate, 1 adds a top node, 2 adds a child under top node MF_TREE_LEVEL,
    ''' and 3 calls EndUpdate, so the tree repaints once after the whole list is built.
    ''' </summary>
    Private Sub UpdateTreeElement()
        Try
            If Not (AppRunning) Then
                Return
            End If

            ' A new ImageList is made on every call, but the tree gets it only in state 0. Index 0
            ' is the folder picture and index 1 the code-group picture, used by the top and child
            ' nodes below.
            imageList1 = New ImageList

            Select Case (MF_TREE_VIEW_STATE)
                Case 0
                    'Clear Tree and set the Icon properties
                    imageList1.Images.Add(PictureBoxFolder.Image)
                    imageList1.Images.Add(PictureBoxCG.Image)
                    TreeViewCG1.BeginUpdate()
                    TreeViewCG1.Nodes.Clear()
                    TreeViewCG1.ImageList = imageList1

                Case 1
                    'Add the Top Level Node

                    TreeViewCG1.Nodes.Add( _
                        New TreeNode(MF_TREE_STR, 0, 0))

                Case 2
                    'Add a Branch Node
                    TreeViewCG1.Nodes(MF_TREE_LEVEL).Nodes.Add( _
                        New TreeNode(MF_TREE_STR, 1, 1))
                Case 3
                    TreeViewCG1.EndUpdate()

            End Select


        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub


#End Region

#Region "Form Background Thread Functions"

    ''' <summary>
    ''' Device-thread polling loop: every 100 ms while AppRunning it refreshes DeviceInfo and acts
    ''' on StatusFlag. In state 2, a "DEVID" entry means a device is present: the light turns green,
    ''' details are fetched when the report changed or the button asked, and in command-line mode 3
    ''' the flash starts once. Without DEVID the light goes gray, and a command-line run counts
    ''' toward MaxEnumTimeout. In state 3 it reads DEVTYPE to detect flash mode. An exception ends
    ''' the loop for good after ErrorHandler.
    ''' </summary>
    Private Sub DeviceStatusThread()
        Try
            Dim tmpDeviceInfo As String
            Dim tmpDevID As String

            ' DeviceInfo is reset to this starting value before every query, so each
            ' MFlashGetDevTranspInfo call starts from the same contents rather than the previous
            ' report.
            tmpDeviceInfo = DeviceInfo

            'Setup a loop which will not exit until the thread exit event is triggered

            Dim EnumWaitCnt As Integer = 0
            Do While (AppRunning)
                'Perform a specific status on an attached device until it is successfully switched into flash mode
                'At which point the device information is then obtained and the task of flashing is initiated
                DeviceInfo = tmpDeviceInfo
                MFlashGetDevTranspInfo(DeviceInfo)

                ' StatusFlag 0 skips every check, and 1 (flashing) has no branch, so the thread
                ' only sleeps while a flash runs.
                If (StatusFlag <> 0) Then

                    If (StatusFlag = 2) Then
                        If (DeviceInfo.IndexOf("DEVID") >= 0) Then

                            'If we are in this state we are SURE that there is ONE device connected
                            AllDeviceList = DeviceInfo

                            'Set Box Status to Green
                            SetPictBox1Safe(Color.LawnGreen)
                            tmpDevID = Mid(DeviceInfo, _
                            Math.Max(DeviceInfo.IndexOf("DEVPRODSTRDESC") + 1, 1), 0)
                            SetStatus1TextSafe("Device Connected.")

                            'Perform a single device init
                            If ((DeviceInfo <> devInfoCmp) Or GetDevInfoFlag = True) Then
                                GetDevInfoFlag = False
                                GetDeviceInfo()
                            End If

                            ' FileStatusThread sets mode 3 once the -f file is processed. Moving
                            ' to 4 before StartFlashing makes the automatic flash start only once,
                            ' and WndProc uses 4 to know the result must go to the console.
                            If (CmdLineMode = 3) Then
                                CmdLineMode = 4
                                If (RequestingDevInfo = True) Then
                                    ' GetDeviceInfo ran synchronously just above on this thread
                                    ' and clears RequestingDevInfo when it finishes, so this pause
                                    ' applies only if that call ended early.
                                    Thread.Sleep(100)
                                End If
                                StartFlashing()

                                EnumWaitCnt = 0
                            End If

                        Else
                            SetPictBox1Safe(Color.LightGray)
                            SetStatus1TextSafe("Device Disconnected.")
                            SetDevInfoTextSafe(Nothing)

                            'Enumeration Time Occuring. If the AutoEnum Counter Trips then
                            If (CmdLineMode = 3) Then
                                ' The loop sleeps 100 ms per pass, so the counter approximates
                                ' milliseconds without a device: 300 passes give 30000. The
                                ' console message divides by 1000 to report seconds.
                                EnumWaitCnt += 100
                                If (EnumWaitCnt = MaxEnumTimeout) Then
                                    System.Console.Write("ANS=0|ERROR_1=Enumeration Timeout " & _
                                    "Occured of {0} seconds", (MaxEnumTimeout / 1000))
                                    Me.Close()
                                End If
                            End If

                        End If 'device connected

                    ElseIf (StatusFlag = 3) Then
                        ' In state 3 the thread looks for the device in flash mode while
                        ' MFlashInitDevs runs.
                        If (DeviceInfo.IndexOf("NO_DEVICES") < 0) Then
                            'Evaluate if we are in flash download mode

                            Dim DevTypeStr As String
                            Dim DevType As Integer

                            ' Mid is 1-based while IndexOf is 0-based. For "A|DEVTYPE=15|X",
                            ' IndexOf gives 2 and Mid yields "|DEVTYPE=15|X". In that string "="
                            ' is at 8, so Mid from 10 yields "15|X", and removing from the "|" at
                            ' 2 leaves "15". A report without DEVTYPE, with DEVTYPE at the very
                            ' start, or with no "|" after the value makes Mid or Remove throw, and
                            ' the loop ends in the handler.
                            DevTypeStr = Mid(DeviceInfo, DeviceInfo.IndexOf("DEVTYPE"))
                            DevTypeStr = Mid(DevTypeStr, DevTypeStr.IndexOf("=") + 2)
                            DevType = DevTypeStr.IndexOf("|")
                            DevTypeStr = DevTypeStr.Remove(DevType, DevTypeStr.Length - DevType)
                            ' The string is converted to a number for this comparison, so "15"
                            ' matches. StatusFlag then goes back to 2, and SwitchFlag is set.
                            If (DevTypeStr = 15) Then
                                SetStatus1TextSafe("Device switched to flash mode")
                                StatusFlag = 2
                                SwitchFlag = True
                            End If
                        End If

                    End If
                End If

                ' This sleep sets the polling rate and is the 100 ms unit the enumeration counter
                ' adds.
                System.Threading.Thread.Sleep(100)
            Loop
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub


    ''' <summary>
    ''' Worker started by SelectFile. It locks Browse and Start, clears the tree, then polls
    ''' MFlashFileInfo every 50 ms until the report lacks "PROCESSING" or the call returns nonzero.
    ''' It then formats file details into the file box, reads code-group statistics into
    ''' ClassCodeGroupInfo items, and draws one top node with four children per group through
    ''' UpdateTreeElement. Finally it enables Start, and in command-line mode moves CmdLineMode from
    ''' 1 to 3 so the device thread starts the flash.
    ''' </summary>
    Private Sub FileStatusThread()
        Try

            Dim cfTreeNode As TreeNode
            Dim strBuf As String
            Dim arrOfCg As ArrayList
            Dim cgBlockData As ClassCodeGroupInfo
            Dim infoArrDesc As ArrayList
            Dim infoArr As ArrayList
            Dim MFcgIdx As Integer
            Dim MFlashRet As Integer
            Dim flashFileInfo As String
            Dim fileProcFail As Integer
            Dim chipsetVal As String
            Dim PlatformVal As String
            Dim HABVal As String
            Dim sizeCodeGroup As Double
            Dim TmpCGStats As ClassCodeGroupInfo
            Dim CgDataArr As ArrayList

            cfTreeNode = New TreeNode
            arrOfCg = New ArrayList
            CgDataArr = New ArrayList
            cgBlockData = New ClassCodeGroupInfo
            TmpCGStats = New ClassCodeGroupInfo
            infoArrDesc = New ArrayList
            infoArr = New ArrayList

            '
            'Get the file results processed and then process the output buffer
            SetBrowseButtonSafe(False)
            SetFlashButtonSafe(False)

            'Invoke the tree set of routines
            'Clear the Treeview Display
            MF_TREE_VIEW_STATE = 0
            MF_TREE_LEVEL = 0
            TreeViewCG1.Invoke(New MethodInvoker(AddressOf UpdateTreeElement))

            'Execute the poll for the file processing API complete
            Do
                ' flashFileInfo is reset from FlashFileInf on each pass, so each report is judged
                ' on its own.
                flashFileInfo = FlashFileInf
                MFlashRet = MFlashFileInfo(flashFileInfo, 0)

                ' The loop ends either when "PROCESSING" is gone or when the call returns nonzero.
                ' The formatting below runs in both cases, using whatever tokens the report holds.
                fileProcFail = flashFileInfo.IndexOf("PROCESSING")
                'FlashInit Returns Success (0) when it is in process.
                '@FlashFileGetInfo/FlashFileGetCodeGroupInfo, FlashInitFiles returns
                'failure and populates an error code AFTER all info has been obtained.
                Thread.Sleep(50)
            Loop Until (fileProcFail = -1 Or Not (MFlashRet = 0))

            'Populate the buffer with the file status information
            SetBrowseButtonSafe(True)

            ' Browse is usable again from here on, but Start stays disabled until the code groups
            ' are listed.
            Dim tempBuf1 As String
            tempBuf1 = "File Created: "

            ' Each key is looked up in the "|"-separated report with GetTokenValue and added after
            ' its label.
            tempBuf1 += GetTokenValue(flashFileInfo, "FILECREATED", "|") & vbCrLf
            tempBuf1 += "File Size: "
            tempBuf1 += GetTokenValue(flashFileInfo, "FILESIZE", "|") & vbCrLf
            tempBuf1 += "RAM Downloader: "
            tempBuf1 += GetTokenValue(flashFileInfo, "RAMDLVERS", "|") & vbCrLf
            tempBuf1 += "Bootloader: "
            tempBuf1 += GetTokenValue(flashFileInfo, "BOOTLOADER", "|") & vbCrLf

            chipsetVal = GetTokenValue(flashFileInfo, "CHIPSET", "|")
            PlatformVal = GetTokenValue(flashFileInfo, "PLATFORM", "|")
            ' The three codes are raw strings, mapped to names below by exact, case-sensitive
            ' matching. An unlisted or differently cased code such as "0a" shows as UNKNOWN, or as
            ' Unknown for the HAB type, whose only named value is "2".
            HABVal = GetTokenValue(flashFileInfo, "HABTYPE", "|")

            'Evaluate HAB to Engineering Mode
            Select Case HABVal
                Case "2"
                    HABVal = "Engineering"
                Case Else
                    HABVal = "Unknown"

            End Select 'HABVal

            'Evaluate Platform Value Name from Lookup
            Select Case PlatformVal
                Case "01"
                    PlatformVal = "CDMA"
                Case "02"
                    PlatformVal = "GSM"
                Case "03"
                    PlatformVal = "TDMA"
                Case "04"
                    PlatformVal = "UMTS/WCDMA"
                Case "05"
                    PlatformVal = "CDMA1X"
                Case Else
                    PlatformVal = "UNKNOWN"
            End Select 'Platform Value

            'Evaluate Chipset Value
            Select Case chipsetVal
                Case "00"
                    chipsetVal = "Wally"
                Case "01"
                    chipsetVal = "Patriot"
                Case "02"
                    chipsetVal = "Neptune LT"
                Case "03"
                    chipsetVal = "Rainbow"
                Case "04"
                    chipsetVal = "MSM5105"
                Case "05"
                    chipsetVal = "MSM5100"
                Case "06"
                    chipsetVal = "OMAP"
                Case "07"
                    chipsetVal = "SIRf"
                Case "08"
                    chipsetVal = "POG"
                Case "09"
                    chipsetVal = "Neptune LTS"
                Case "0A"
                    chipsetVal = "Neptune ULS"
                Case "0B"
                    chipsetVal = "Neptune LTX"
                Case "0C"
                    chipsetVal = "Neptune LTE"
                Case "0D"
                    chipsetVal = "Dalhart"
                Case "0E"
                    chipsetVal = "MSM6050"
                Case "0F"
                    chipsetVal = "MSM6100"
                Case "10"
                    chipsetVal = "MSM6300"
                Case "11"
                    chipsetVal = "OMAP POG"
                Case "12"
                    chipsetVal = "Neptune VLT"
                Case "13"
                    chipsetVal = "Neptune LTE2"
                Case "14"
                    chipsetVal = "Argon"
                Case "15"
                    chipsetVal = "SCMA11"
                Case "16"
                    chipsetVal = "Bulverde"
                Case "17"
                    chipsetVal = "MSM6500"
                Case "18"
                    chipsetVal = "MSM6025"
                Case "19"
                    chipsetVal = "Neptune LTE3"
                Case "1A"
                    chipsetVal = "MSM6150"
                Case Else
                    chipsetVal = "UNKNOWN"

            End Select 'Chipset Value

            tempBuf1 += "Chipset: "
            tempBuf1 += chipsetVal & vbCrLf
            tempBuf1 += "Platform: "
            tempBuf1 += PlatformVal & vbCrLf
            tempBuf1 += "HAB Type: "
            tempBuf1 += HABVal & vbCrLf

            ' The whole block replaces the file box text in one call rather than appending to it.
            SetFileInfoSafe(tempBuf1)

            ' strBuf starts from FlashFileInf again. After MFlashGetCodeGroupStats it is read for
            ' per-group keys SWBLOCKn, SADDRn, EADDRn and CHKSMn.
            strBuf = FlashFileInf

            MFlashGetCodeGroupStats(strBuf, 0)

            ' Group 256 is always listed first, even when its keys are absent. Group 257 follows
            ' only when present, then groups 0 to 255 in number order.
            cgBlockData.CGNumber = GetTokenValue(strBuf, "SWBLOCK256", "|")
            cgBlockData.CGStartAddress = GetTokenValue(strBuf, "SADDR256", "|")
            cgBlockData.CGEndAddress = GetTokenValue(strBuf, "EADDR256", "|")
            cgBlockData.CGCheckSum = GetTokenValue(strBuf, "CHKSM256", "|")
            CgDataArr.Add(cgBlockData)

            tempBuf1 = GetTokenValue(strBuf, "SWBLOCK257", "|")
            If Not (tempBuf1 = Nothing) Then
                cgBlockData = New ClassCodeGroupInfo
                cgBlockData.CGNumber = GetTokenValue(strBuf, "SWBLOCK257", "|")
                cgBlockData.CGStartAddress = GetTokenValue(strBuf, "SADDR257", "|")
                cgBlockData.CGEndAddress = GetTokenValue(strBuf, "EADDR257", "|")
                cgBlockData.CGCheckSum = GetTokenValue(strBuf, "CHKSM257", "|")
                CgDataArr.Add(cgBlockData)
            End If

            ' Each of the 256 numbers is tried; a group whose SWBLOCK key comes back empty is
            ' skipped, so gaps in the numbering add no nodes.
            For MFcgIdx = 0 To 255
                tempBuf1 = GetTokenValue(strBuf, "SWBLOCK" & MFcgIdx, "|")
                If Not (tempBuf1 = Nothing) Then
                    cgBlockData = New ClassCodeGroupInfo
                    cgBlockData.CGNumber = GetTokenValue(strBuf, "SWBLOCK" & MFcgIdx, "|")
                    cgBlockData.CGStartAddress = GetTokenValue(strBuf, "SADDR" & MFcgIdx, "|")
                    cgBlockData.CGEndAddress = GetTokenValue(strBuf, "EADDR" & MFcgIdx, "|")
                    cgBlockData.CGCheckSum = GetTokenValue(strBuf, "CHKSM" & MFcgIdx, "|")
                    CgDataArr.Add(cgBlockData)
                End If
            Next

            'Generate the Image 1 Code Group List in TreeNode format
            'Iterate through the ArrayList if this is a valid SBF file


            For Each TmpCGStats In CgDataArr

                ' Each group adds one top node, then four children under index MF_TREE_LEVEL.
                ' Every Invoke waits for the UI thread, so the shared MF_TREE_STR is not
                ' overwritten before it is used.
                MF_TREE_STR = TmpCGStats.CGNumber
                MF_TREE_VIEW_STATE = 1
                TreeViewCG1.Invoke(New MethodInvoker(AddressOf UpdateTreeElement))

                MF_TREE_STR = "Start Address " & TmpCGStats.CGStartAddress
                MF_TREE_VIEW_STATE = 2
                TreeViewCG1.Invoke(New MethodInvoker(AddressOf UpdateTreeElement))

                MF_TREE_STR = "End Address " & TmpCGStats.CGEndAddress
                MF_TREE_VIEW_STATE = 2
                TreeViewCG1.Invoke(New MethodInvoker(AddressOf UpdateTreeElement))

                MF_TREE_STR = "Checksum " & TmpCGStats.CGCheckSum
                MF_TREE_VIEW_STATE = 2
                TreeViewCG1.Invoke(New MethodInvoker(AddressOf UpdateTreeElement))

                'Calculate size of codegroup
                sizeCodeGroup = Val("&H" & TmpCGStats.CGEndAddress & "&")
                ' Val reads both addresses as hexadecimal, with "&H" in front and the Long suffix
                ' "&" behind. The size is end minus start: end "2000" and start "1000" give 8192 -
                ' 4096 = 4096. An end below the start gives a negative value, CUInt then throws,
                ' and the handler stops the listing.
                sizeCodeGroup -= Val("&H" & TmpCGStats.CGStartAddress & "&")
                MF_TREE_STR = "Size " & Format(CUInt(sizeCodeGroup), "d")
                MF_TREE_VIEW_STATE = 2
                TreeViewCG1.Invoke(New MethodInvoker(AddressOf UpdateTreeElement))

                ' Moves the parent index on, so the next group's children go under its own top
                ' node.
                MF_TREE_LEVEL += 1

            Next

            ' Closes the BeginUpdate opened by state 0, so the tree repaints with all groups at
            ' once.
            MF_TREE_VIEW_STATE = 3
            TreeViewCG1.Invoke(New MethodInvoker(AddressOf UpdateTreeElement))
            SetWinStatusSafe(0, "File processing complete.", True)

            'Used to change the context of the application flow dependent on whether we are in interactive
            'mode or scripted mode.
            If (CmdLineMode = 1) Then
                ' Hands control to DeviceStatusThread, which starts the flash the next time it
                ' sees a connected device.
                CmdLineMode = 3
            End If

            ' Start becomes usable once the file has been listed.
            SetFlashButtonSafe(True)


        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
#End Region

#Region "Form1 Device Info / Progress Status Display Functions"

    ''' <summary>
    ''' Runs on the device thread when a new or requested device report appears. It locks the
    ''' device-info and start buttons, shows a waiting message, and queries MFlashGetDevConfig and a
    ''' fresh MFlashGetDevTranspInfo. It then writes seven labelled fields into the device box.
    ''' devInfoCmp keeps the fresh report so DeviceStatusThread can tell when it changes.
    ''' RequestingDevInfo is True for the duration and stays True if the query throws.
    ''' </summary>
    Private Sub GetDeviceInfo()
        Try
            'Request the device info
            RequestingDevInfo = True

            SetDevInfoButtonSafe(False)
            SetFlashButtonSafe(False)
            ' The box is cleared first, then the waiting text is shown; both go through Invoke.
            SetDevInfoTextSafe(Nothing)

            SetDevInfoTextSafe("Requesting Device Info...")

            MFlashGetDevConfig(DeviceConfig, 0)
            MFlashGetDevTranspInfo(DeviceInfo)

            SetDevInfoButtonSafe(True)
            ' Start is enabled again only if a file is chosen and its processing thread has
            ' already finished, so a file still being listed keeps Start disabled.
            If Not (FlashFile = Nothing) AndAlso Not (FileProcThread Is Nothing) AndAlso Not (FileProcThread.IsAlive) Then
                SetFlashButtonSafe(True)
            End If

            Dim tempBuf As String

            'Update Device Parameters
            devInfoCmp = DeviceInfo

            ' Each line pairs a label with the value of one DEV* key from the report just stored
            ' in devInfoCmp.
            tempBuf = "BP S/W: "
            tempBuf += GetTokenValue(devInfoCmp, "DEVBPSWVERS", "|") & vbCrLf
            tempBuf += "AP S/W: "
            tempBuf += GetTokenValue(devInfoCmp, "DEVAPSWVERS", "|") & vbCrLf
            tempBuf += "Bootloader: "
            tempBuf += GetTokenValue(devInfoCmp, "DEVBOOTLDR", "|") & vbCrLf

            tempBuf += "IMEI / S/N: "
            tempBuf += GetTokenValue(devInfoCmp, "DEVSN", "|") & vbCrLf

            tempBuf += "Build Time: "
            tempBuf += GetTokenValue(devInfoCmp, "DEVBUILDTM", "|") & vbCrLf
            tempBuf += "Flex: "
            tempBuf += GetTokenValue(devInfoCmp, "DEVFLEX", "|") & vbCrLf
            tempBuf += "Security: "
            tempBuf += GetTokenValue(devInfoCmp, "DEVSECURE", "|") & vbCrLf

            SetDevInfoTextSafe(tempBuf)

            'When we get to this point in the state machine the device has successfully enumerated AND returned information to us.

            RequestingDevInfo = False

            Return
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub


    ''' <summary>
    ''' Receives WM_MFLASH_STATUS_UPDATE messages. LParam is the device id, and WParam is either
    ''' zero or a pointer to an ANSI status string. The string is checked for MFLASH_ERROR first,
    ''' then MFLASH_WARNING; otherwise it is read as progress text plus an MFLASH_PROG percentage.
    ''' Window messages arrive on the UI thread, so the progress bar and label are set directly
    ''' here. Each message is passed on to the base WndProc as well.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Try

            Dim flashTime As Integer
            Dim devId As String
            Dim progVal As String
            Dim temp As Integer
            Dim newStartPos As Integer
            Dim TmpStr As String
            Dim flashPrgrs As String
            Dim flashPos As Integer
            Dim warnPos As Integer
            Dim winStatus As String
            Dim boxlen As Integer

            If (m.Msg = WM_MFLASH_STATUS_UPDATE) Then

                ' devId holds the device id as decimal text and is later passed to
                ' MFlashGetFlashTime.
                devId = m.LParam.ToInt32()
                flashPrgrs = m.WParam.ToString()

                ' WParam.ToString() gives the pointer as a number, so "0" means no string was sent
                ' and nothing is read.
                If (flashPrgrs <> "0") Then
                    flashPrgrs = Marshal.PtrToStringAnsi(m.WParam)

                    'Scan the message to see if an error message is appended to it
                    temp = flashPrgrs.IndexOf("MFLASH_ERROR")
                    If (temp >= 0) Then
                        ' Mid is 1-based, so adding 14 to the 0-based position skips the
                        ' 12-character tag and one separator. For "MFLASH_ERROR=Timeout|" (21
                        ' characters), temp becomes 14 and boxlen 7, and Mid returns "Timeout",
                        ' which the "|" cut leaves unchanged.
                        temp += 14
                        boxlen = (flashPrgrs.Length - temp)
                        If (boxlen < 0) Then boxlen = 0
                        TmpStr = Mid(flashPrgrs, temp, boxlen)
                        If (TmpStr.Length > 0) Then
                            boxlen = TmpStr.IndexOf("|")
                            If (boxlen < 0) Then boxlen = TmpStr.Length
                            TmpStr = Mid(TmpStr, 1, boxlen)
                        End If

                        'Put the null terminated flash error in a status state box
                        winStatus = "FLASH FAILED: " & TmpStr
                        SetWinStatusSafe(1, winStatus, True)
                        ' flashReason keeps the text for the console result written when "Flash
                        ' complete" arrives in command-line mode.
                        flashReason = TmpStr
                        ProgressBar1.Value = 0
                        LabelProgress1.Text = "0%"
                        SetFlashButtonSafe(True)
                        SetDevInfoButtonSafe(True)
                        SetBrowseButtonSafe(True)
                        'Mark the flash as failed in its current state.
                        flashFail = True
                    Else 'if Temp 1
                        'Check to see if a warning has been used.
                        warnPos = flashPrgrs.IndexOf("MFLASH_WARNING")

                        If (warnPos >= 0) Then
                            ' Adding 16 skips the 14-character tag and one separator. For
                            ' "MFLASH_WARNING=Low battery|X" (28 characters), warnPos is 16 and
                            ' boxlen 12, Mid gives "Low battery|", and the cut at "|" leaves "Low
                            ' battery". A warning with no "|" after its text shows as an empty
                            ' line.
                            warnPos += (16)
                            boxlen = (flashPrgrs.Length - warnPos)
                            If (boxlen < 0) Then boxlen = 0
                            TmpStr = Mid(flashPrgrs, warnPos, boxlen)
                            boxlen = TmpStr.IndexOf("|")
                            If (boxlen < 1) Then boxlen = 0
                            TmpStr = Mid(TmpStr, 1, boxlen)
                            SetWinStatusSafe(2, TmpStr, True)
                        Else
                            ' Progress messages carry status text after the first "=" up to the
                            ' next "|", then an MFLASH_PROG value. For "X=Erasing|MFLASH_PROG=42",
                            ' IndexOf("=") is 1, so Mid from 3 gives "Erasing|MFLASH_PROG=42", and
                            ' the cut at "|" leaves "Erasing". Text with no "|" after it is
                            ' dropped, and nothing is updated.
                            newStartPos = flashPrgrs.IndexOf("=") + 2
                            If (newStartPos < 0) Then newStartPos = 0
                            TmpStr = Mid(flashPrgrs, newStartPos)
                            If (TmpStr.Length <> 0) Then
                                flashPos = TmpStr.IndexOf("|")
                                If ((flashPos >= 0) And ((TmpStr.Length - flashPos) > 0)) Then
                                    TmpStr = TmpStr.Remove(flashPos, TmpStr.Length - flashPos)
                                Else
                                    TmpStr = ""
                                End If
                                If (TmpStr.Length <> 0) Then

                                    ' The tail after the first "|" is kept: Mid from its 0-based
                                    ' index + 2, here 11, gives "MFLASH_PROG=42". Adding 13 to the
                                    ' tag position then skips its 11 characters and one separator,
                                    ' so progVal is "42".
                                    newStartPos = (flashPrgrs.IndexOf("|") + 2)
                                    If (flashPrgrs = Nothing) Then
                                        newStartPos = 0
                                    End If
                                    flashPrgrs = Mid(flashPrgrs, newStartPos)
                                    newStartPos = (flashPrgrs.IndexOf("MFLASH_PROG") + 13)
                                    If (flashPrgrs = Nothing) Then
                                        newStartPos = 0
                                    End If
                                    progVal = Mid(flashPrgrs, newStartPos)

                                    If (progVal.Length <> 0) Then
                                        ' The string is converted to an Integer for the bar; a
                                        ' value outside the bar's range throws, and the handler
                                        ' reports it.
                                        ProgressBar1.Value = progVal
                                    End If

                                    SetStatus1TextSafe(TmpStr)

                                    ' flashFail, set by an earlier MFLASH_ERROR message, decides
                                    ' which outcome is handled below.
                                    If (TmpStr = "Flash complete") Then
                                        SetFlashButtonSafe(True)
                                        SetDevInfoButtonSafe(True)
                                        SetBrowseButtonSafe(True)

                                        ' Only an automatic run started with -cf writes "ANS=1" or
                                        ' "ANS=0" plus the reason to the console, then pauses one
                                        ' second before Close.
                                        If ((CmdLineMode = 4) And _
                                        (autoClose = True)) Then

                                            If (flashFail = True) Then
                                                System.Console.Write("ANS=0|MSG_1=Flash failed: {0}", flashReason)
                                            Else
                                                System.Console.Write("ANS=1|MSG_1=SUCCESS")
                                            End If

                                            System.Threading.Thread.Sleep(1000)
                                            Me.Close()
                                        End If

                                        ' A failed run goes back to device watching without a
                                        ' flash-time report. The base WndProc is called here
                                        ' because Exit Sub skips the call at the end.
                                        If (flashFail = True) Then
                                            StatusFlag = 2
                                            MyBase.WndProc(m)
                                            Exit Sub
                                        End If

                                        'Update proper box color to show successful flash
                                        winStatus = "Flashing complete."
                                        SetWinStatusSafe(0, winStatus, True)
                                        'Get the flash time
                                        MFlashGetFlashTime(devId, flashTime)
                                        ' Integer division cuts milliseconds to whole seconds, so
                                        ' 95400 becomes 95.
                                        flashTime = (flashTime \ 1000)
                                        winStatus = "Flash time: " & flashTime.ToString() & " seconds"
                                        SetWinStatusSafe(0, winStatus, True)

                                        ' StatusFlag 2 returns DeviceStatusThread to watching the
                                        ' connected device, and the close button stops asking for
                                        ' confirmation.
                                        StatusFlag = 2
                                    End If
                                    ' Runs for every progress message that has status text, so the
                                    ' label shows the value the bar was given, e.g. "42%".
                                    LabelProgress1.Text = (progVal.ToString() + "%")
                                End If
                            End If
                        End If 'Temp 2
                    End If 'Temp 1
                End If
            End If

            MyBase.WndProc(m)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub

#End Region

#Region "Form1 Button Functions"

    ''' <summary>
    ''' The flash itself runs in the library; its progress and result arrive in WndProc.
    ''' </summary>
    Private Sub ButtonStartFlash_Click(ByVal sender As Object, ByVal e As EventArgs) _
            Handles ButtonStartFlash.Click
        Try
            Call StartFlashing()


        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub


    Private Sub ButtonVersion_Click(ByVal sender As Object, ByVal e As EventArgs) _
            Handles ButtonVersion.Click

        Try
            ' Only sets the flag. DeviceStatusThread sees it on its next pass, while in StatusFlag
            ' 2 with a device present, and then calls GetDeviceInfo.
            GetDevInfoFlag = True

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub

    Private Sub ButtonClearMsgs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClearMsgs.Click
        Try
            ' Type 10 clears the box and turns it white; the empty text and the False newline flag
            ' add nothing.
            SetWinStatusSafe(10, "", False)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub


    Private Sub ButtonClose2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonClose2.Click
        Try
            ' Goes through the same Closing handler, which shuts down the library and ends the
            ' process.
            Me.Close()
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub

    Private Sub ButtonSelectImage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSelectImage1.Click
        ' Each click opens a new non-modal FormImageSelect and replaces the stored ImageSelDialog
        ' reference.
        ImageSelDialog = New FormImageSelect()
        ImageSelDialog.Show()
    End Sub

    Private Sub ButtonCreateFlashFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCreateFlashFile.Click

    End Sub

    ''' <summary>
    ''' StatusFlag 1 means StartFlashing has handed the device to MFlashStartFlash and no "Flash
    ''' complete" has arrived yet, so closing asks first. Cancel leaves everything running.
    ''' </summary>
    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click

        Try

            'Determine if the Flash App Device Process is active by reading the state machine
            If (StatusFlag = 1) Then
                Dim closeBuf As String
                Dim dialogRes As DialogResult
                'report a message saying Flash OP is in effect. use msgbox
                Dim msgBuf As String = "M-Flash is currently flashing one or more devices." & vbCrLf
                msgBuf += "Closing the appilcation before the flashing process is" & vbCrLf
                msgBuf += "complete could seriously damage a device. Are you sure" & vbCrLf
                msgBuf += "you want to close M-Flash?"
                closeBuf = "WARNING! Flashing is not Complete."
                dialogRes = MessageBox.Show(msgBuf, closeBuf, _
                MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)
                If (dialogRes = Windows.Forms.DialogResult.OK) Then
                    Me.Close()
                End If

            Else
                'If nothing is active on a device close down even quicker
                Me.Close()
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub
#End Region

#Region " Form Picture / Text Labels and Menu Item Functions "

    Private Sub LabelStatus1_Click(ByVal sender As Object, ByVal e As EventArgs) _
    Handles LabelStatus1.Click

    End Sub

    Private Sub CheckBoxWarns_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxWarns.CheckedChanged
        ' Passes the check box state to the library's logger. Load also ticks the box when -ls is
        ' given.
        MFlashSetLogger(CheckBoxWarns.Checked)
    End Sub
#End Region

End Class
