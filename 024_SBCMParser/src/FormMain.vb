' Drives a handset's logging feature through the CommP2KPtr object. It creates, checks and deletes
' a marker file on the handset to switch logging on or off, pulls the log file down reply by reply
' into a local text file, and passes that file, or one picked from disk, to ParseData. Each phone
' action builds a path from txtDirectory, hex-encodes it with Ascii2Hex and sends FSAC requests
' through CommP2K, judging the result from AnsP2K and HexOut. Load restores the saved
' communication mode and command format by calling the menu handlers, which save their choice
' back. Long operations disable the other controls and share StopDownloading with cmdStop, and
' WndProc recolours the connection picture from device messages.
Option Explicit On 

''' <summary>
''' Every event handler here, and WndProc, wraps its body in Try and reports exceptions through
''' ErrorHandler with an empty Scratch string instead of letting them escape.
''' </summary>
Public Class FormMain

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Runs when the form loads: sets the title, finds the COMMP2K object, prepares the five status
    ''' images, then either trims the window for RADIOCOMM use or restores the saved mode and
    ''' format.
    ''' </summary>
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim CmdFormatSetting As String
        Dim CommModeSetting As String

        Try
            'Check the version number
            SBCMVersion = StripVersion()

            'Set the Main Form window title to the version number
            FormMainPtr.Text = "SBCM Parser Utility v" & SBCMVersion

            FormMainPtr.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen

            'Check for the pointer of COMMP2K.DLL
            'Can be "COMMP2Klog" for PM use and can be "COMMP2K: for developer use
            CommP2KPtr = Engine.GetObjectReference("COMMP2K", Found)
            ' Found comes back from GetObjectReference, and zero means no object was returned;
            ' every phone command goes through CommP2KPtr, so the form closes instead of going on.
            If Found = 0 Then
                IntResponse = MsgBox("Could not find COMMP2K pointer.  Check settings and retry.  Cannot continue.", MsgBoxStyle.Critical, "Error")
                FormMainPtr.Close()
                Exit Sub
            End If

            ' Image.FromFile keeps each GIF file open until the image is disposed, and ShrinkImage
            ' disposes the originals once the small copies exist. A missing file throws and lands
            ' in the Catch, which skips every step after it.
            ImageRed = System.Drawing.Image.FromFile(IO.Path.Combine(SBCMAppPath, "Red.gif"))
            ImageBlue = System.Drawing.Image.FromFile(IO.Path.Combine(SBCMAppPath, "Blue.gif"))
            ImageGreen = System.Drawing.Image.FromFile(IO.Path.Combine(SBCMAppPath, "Green.gif"))
            ImagePink = System.Drawing.Image.FromFile(IO.Path.Combine(SBCMAppPath, "Pink.gif"))
            ImageYellow = System.Drawing.Image.FromFile(IO.Path.Combine(SBCMAppPath, "Yellow.gif"))

            ' Need to set the size of the images the same
            ImageBlue = ShrinkImage(ImageBlue)
            ImageRed = ShrinkImage(ImageRed)
            ImageGreen = ShrinkImage(ImageGreen)
            ImagePink = ShrinkImage(ImagePink)
            ImageYellow = ShrinkImage(ImageYellow)

            ' Red is the starting state; WndProc changes it only when one of the listed device
            ' messages arrives.
            PictureBoxRadioConnection.Image = ImageRed

            ' Under RADIOCOMM the settings menu is hidden, and the enable, disable and download
            ' actions read the command format from CommP2KPtr.Command_Format instead of from the
            ' saved setting.
            If RunAs = "RADIOCOMM" Then
                MenuSettings.Visible = False
                txtStatus.Visible = False
                FormMainPtr.Height = 210
                lblRadioConnection.Visible = False
                PictureBoxRadioConnection.Visible = False
            Else
                MenuSettings.Visible = True
                txtStatus.Visible = True
                FormMainPtr.Height = 320
                lblRadioConnection.Visible = True
                PictureBoxRadioConnection.Visible = True

                'Lets see what mode we were in from before and set the communication mode
                CommModeSetting = GetSetting("SBCM", "Settings", "CommMode")
                CmdFormatSetting = GetSetting("SBCM", "Settings", "CmdFormat")

                ' GetSetting returns an empty string for a key never written, so a first run falls
                ' to Case Else. These Case labels must stay identical to the strings the menu
                ' handlers save, or a saved mode is not recognised on the next start.
                Select Case CommModeSetting
                    Case "USB"
                        ' Calling the handler directly does the same work as a menu click: it sets
                        ' CommMode, calls SetupUSBMode, fixes the check marks and saves the
                        ' setting again.
                        MenuGNPOUSB_Click(FormMainPtr, New System.EventArgs())
                    Case "TCPIPUSB"
                        MenuGNPOBLAN_Click(FormMainPtr, New System.EventArgs())
                    Case "PSTUSB"
                        MenuPSTUSB_Click(FormMainPtr, New System.EventArgs())
                    Case "PSTTCPIPUSB"
                        MenuPSTBLAN_Click(FormMainPtr, New System.EventArgs())
                    Case "MLINKUSB"
                        MenuMLinkUSB_Click(FormMainPtr, New System.EventArgs())
                    Case "MLINKTCPIPUSB"
                        MenuMLinkBLAN_Click(FormMainPtr, New System.EventArgs())
                    ' Any unknown or empty value resets to plain USB; the handler already writes
                    ' "USB", and the explicit save writes the same value.
                    Case Else
                        MenuGNPOUSB_Click(FormMainPtr, New System.EventArgs())
                        SaveSetting("SBCM", "Settings", "CommMode", Trim("USB"))
                End Select

                'Lets see what mode we were in from before and set the command format
                Select Case CmdFormatSetting
                    ' Same pattern for the format: each handler calls SetCommandFormat on the
                    ' COMMP2K object, sets CmdFormat and saves, so an empty or unknown value
                    ' becomes "P2K".
                    Case "P2K"
                        MenuCmdFormatP2K_Click(FormMainPtr, New System.EventArgs())
                    Case "P2K05"
                        MenuCmdFormatP2K05_Click(FormMainPtr, New System.EventArgs())
                    Case Else
                        MenuCmdFormatP2K_Click(FormMainPtr, New System.EventArgs())
                        SaveSetting("SBCM", "Settings", "CmdFormat", Trim("P2K"))
                End Select
            End If

        Catch ex As Exception

            Dim Scratch As String = ""

            ErrorHandler(ex, Scratch, Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Returns a 20 by 20 thumbnail of Full and disposes Full in Finally, even when
    ''' GetThumbnailImage throws, so callers must use only the returned image afterward. ImageRed =
    ''' ShrinkImage(ImageRed), for example, replaces the field with the copy while the original is
    ''' released.
    ''' </summary>
    Private Function ShrinkImage(ByVal Full As Image) As Image
        Try
            Return Full.GetThumbnailImage(20, 20, dummyCallBack, IntPtr.Zero)
        Finally
            Full.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Turns logging on by creating SBCM_enable_logging in the handset directory typed in
    ''' txtDirectory: an open request, one placeholder write, then a close. The status text tells
    ''' the user the phone must be power cycled before it takes effect.
    ''' </summary>
    Private Sub cmdEnableLogging_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnableLogging.Click
        Dim Zeropadding As Boolean = False
        Dim WriteLog As Boolean = False
        Dim Scratch As String
        Dim Hex As String

        Try

            'Check to see if this is running within Radiocomm
            If RunAs = "RADIOCOMM" Then
                ' RADIOCOMM supplies its own command format, and for P2K05 the shared
                ' ExpectedAnswer becomes 6 before any request goes out.
                CmdFormat = CommP2KPtr.Command_Format

                If CmdFormat = "P2K05" Then
                    ExpectedAnswer = 6
                End If
            End If

            'Reset my button colors
            cmdEnableLogging.BackColor = ButtonColorOrig

            'Create the file on the handset
            Hex = txtDirectory.Text & "/SBCM_enable_logging"
            ' The full handset path is sent hex-encoded after the fixed prefix of the open
            ' request, the same prefix the download and the status check use to open a file.
            Scratch = Ascii2Hex(Hex)

            Hex = "FSAC"
            CommP2K(Hex, AnsP2K, "0000000000000000" & Scratch, HexOut, True)

            ' And binds tighter than Or, so this accepts TCSuccess_NoDataP2K on its own, or
            ' TCSuccess_DataP2K only when HexOut is exactly "00"; the empty Then branch lets
            ' success fall through to the next step. Every open, write, close and delete check in
            ' this form uses the same test.
            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Or AnsP2K = TCStatusP2K.TCSuccess_DataP2K And HexOut = "00" Then
            Else
                GoTo ErrorHere
            End If

            'Now write out a placeholder
            Hex = "FSAC"
            ' Writes a fixed payload into the open file; ButtonCheckLoggingStatus only tests
            ' whether the file opens and never reads this content.
            CommP2K(Hex, AnsP2K, "000000020000002954686973206973206A757374206120706C616365686F6C64657220616E6420666C7566662064617461", _
                                       HexOut, True)

            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Or AnsP2K = TCStatusP2K.TCSuccess_DataP2K And HexOut = "00" Then
            Else
                ' After a failed write the file is still open, so the close request goes out
                ' before jumping to the error path; its answer is not checked.
                Hex = "FSAC"
                CommP2K(Hex, AnsP2K, "00000004", HexOut, True)
                GoTo ErrorHere
            End If

            'Ready to Close File
            Hex = "FSAC"
            CommP2K(Hex, AnsP2K, "00000004", HexOut, True)

            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Or AnsP2K = TCStatusP2K.TCSuccess_DataP2K And HexOut = "00" Then
            Else
                GoTo ErrorHere
            End If

            ' Exit Sub keeps the success path from falling through into ErrorHere.
            cmdEnableLogging.BackColor = ButtonColorGreen
            lblStatus.Text = "Logging is enabled." & "  " & "Phone must be power cycled to start logging."
            Exit Sub

' Reached only by GoTo after a failed open, write or close; no close request is sent from here.
ErrorHere:
            cmdEnableLogging.BackColor = ButtonColorRed
            lblStatus.Text = "Error occured during enabling of logging."

        Catch ex As Exception

            Scratch = ""
            ErrorHandler(ex, Scratch, Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Turns logging off by suspending, then sending the same delete request cmdDeleteFile uses,
    ''' aimed at the marker file instead of the log file.
    ''' </summary>
    Private Sub cmdDisableLogging_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDisableLogging.Click
        Dim Scratch As String
        Dim Hex As String
        Dim WriteLog As Boolean = False

        Try

            If RunAs = "RADIOCOMM" Then
                CmdFormat = CommP2KPtr.Command_Format

                If CmdFormat = "P2K05" Then
                    ExpectedAnswer = 6
                End If
            End If

            'Reset my button colors
            cmdDisableLogging.BackColor = ButtonColorOrig

            ' SUSPEND goes out first, as it does before the download and the status check; its
            ' answer in AnsP2K is overwritten by the next request without being looked at.
            Hex = "SUSPEND"
            CommP2K(Hex, AnsP2K, "00", HexOut, True)

            Hex = txtDirectory.Text & "/SBCM_enable_logging"
            Scratch = Ascii2Hex(Hex)

            Hex = "FSAC"
            CommP2K(Hex, AnsP2K, "00000005" & Scratch, HexOut, True)

            ' Success paints the button green and leaves at once; any other answer falls through
            ' to the red state below.
            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Or AnsP2K = TCStatusP2K.TCSuccess_DataP2K And HexOut = "00" Then

                cmdDisableLogging.BackColor = ButtonColorGreen
                lblStatus.Text = "Logging is disabled." & "  " & "Phone must be power cycled to stop logging."
                Exit Sub
            End If

            cmdDisableLogging.BackColor = ButtonColorRed
            lblStatus.Text = "Error occured during disabling of logging."

        Catch ex As Exception

            Scratch = ""
            ErrorHandler(ex, Scratch, Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Deletes SBCM_logfile.bin from the handset directory with the delete request, with no SUSPEND
    ''' first and without reading the RADIOCOMM command format.
    ''' </summary>
    Private Sub cmdDeleteFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteFile.Click
        Dim Hex As String
        Dim Scratch As String

        Try

            'Reset my button colors
            cmdDeleteFile.BackColor = ButtonColorOrig

            Hex = txtDirectory.Text & "/SBCM_logfile.bin"
            Scratch = Ascii2Hex(Hex)

            Hex = "FSAC"
            CommP2K(Hex, AnsP2K, "00000005" & Scratch, HexOut, True)

            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Or AnsP2K = TCStatusP2K.TCSuccess_DataP2K And HexOut = "00" Then

                cmdDeleteFile.BackColor = ButtonColorGreen
                lblStatus.Text = "Log file deleted in radio."

            Else

                cmdDeleteFile.BackColor = ButtonColorRed
                lblStatus.Text = "Could not delete log file in radio."

            End If

        Catch ex As Exception

            Scratch = ""
            ErrorHandler(ex, Scratch, Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Each of the six mode handlers keeps the same order: set the shared CommMode, call
    ''' SetupUSBMode with the mode key, check only its own menu item, and save that key under
    ''' CommMode for FormMain_Load to read back. WndProc reads CommMode to pick a colour when a
    ''' device arrives.
    ''' </summary>
    Private Sub MenuGNPOUSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuGNPOUSB.Click
        Try

            CommMode = CommModeType.GNPOUSB

            'Make the menu item checked
            SetupUSBMode("USB")

            MenuGNPOUSB.Checked = True
            MenuGNPOBLAN.Checked = False
            MenuPSTUSB.Checked = False
            MenuPSTBLAN.Checked = False
            MenuMLinkUSB.Checked = False
            MenuMLinkBLAN.Checked = False

            'Set this setting in the Registry
            SaveSetting("SBCM", "Settings", "CommMode", Trim("USB"))

        Catch ex As Exception

            Dim Scratch As String = ""
            ErrorHandler(ex, Scratch, Nothing, Nothing)

        End Try

    End Sub

    Private Sub MenuPSTUSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuPSTUSB.Click
        Try

            CommMode = CommModeType.PSTUSB

            'Make the menu item checked
            SetupUSBMode("PSTUSB")

            MenuGNPOUSB.Checked = False
            MenuGNPOBLAN.Checked = False
            MenuPSTUSB.Checked = True
            MenuPSTBLAN.Checked = False
            MenuMLinkUSB.Checked = False
            MenuMLinkBLAN.Checked = False

            'Set this setting in the Registry
            SaveSetting("SBCM", "Settings", "CommMode", Trim("PSTUSB"))

        Catch ex As Exception

            Dim Scratch As String = ""
            ErrorHandler(ex, Scratch, Nothing, Nothing)

        End Try

    End Sub

    Private Sub MenuGNPOBLAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuGNPOBLAN.Click
        Try

            ' The GNPO BLAN menu item maps to the TCPIPUSB mode and key, so the menu name and the
            ' saved key differ; both must stay in step with the Select Case in FormMain_Load.
            CommMode = CommModeType.TCPIPUSB

            'Make the menu item checked
            SetupUSBMode("TCPIPUSB")

            MenuGNPOUSB.Checked = False
            MenuGNPOBLAN.Checked = True
            MenuPSTUSB.Checked = False
            MenuPSTBLAN.Checked = False
            MenuMLinkUSB.Checked = False
            MenuMLinkBLAN.Checked = False

            'Set this setting in the Registry
            SaveSetting("SBCM", "Settings", "CommMode", Trim("TCPIPUSB"))

        Catch ex As Exception

            Dim Scratch As String = ""
            ErrorHandler(ex, Scratch, Nothing, Nothing)

        End Try

    End Sub

    Private Sub MenuPSTBLAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuPSTBLAN.Click
        Try

            ' The PST BLAN item maps to PSTTCPIPUSB, the one mode WndProc shows pink on a plain
            ' device arrival.
            CommMode = CommModeType.PSTTCPIPUSB

            'Make the menu item checked
            SetupUSBMode("PSTTCPIPUSB")

            MenuGNPOUSB.Checked = False
            MenuGNPOBLAN.Checked = False
            MenuPSTUSB.Checked = False
            MenuPSTBLAN.Checked = True
            MenuMLinkUSB.Checked = False
            MenuMLinkBLAN.Checked = False

            'Set this setting in the Registry
            SaveSetting("SBCM", "Settings", "CommMode", Trim("PSTTCPIPUSB"))

        Catch ex As Exception

            Dim Scratch As String = ""
            ErrorHandler(ex, Scratch, Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Tells the COMMP2K object to use the P2K format and mirrors the choice in the shared
    ''' CmdFormat; the result of SetCommandFormat goes into AnsGeneral and is not inspected here.
    ''' </summary>
    Private Sub MenuCmdFormatP2K_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCmdFormatP2K.Click
        Try

            'Call the commp2K to change the command format
            AnsGeneral = CommP2KPtr.SetCommandFormat("P2K")

            'Set the Global
            CmdFormat = "P2K"

            ' Setting both items on every change keeps the two format choices mutually exclusive.
            MenuCmdFormatP2K.Checked = True
            MenuCmdFormatP2K05.Checked = False

            SaveSetting("SBCM", "Settings", "CmdFormat", Trim("P2K"))

        Catch ex As Exception

            Dim Scratch As String = ""
            ErrorHandler(ex, Scratch, Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' P2K05 counterpart; the saved "P2K05" string must match the Case label in FormMain_Load.
    ''' </summary>
    Private Sub MenuCmdFormatP2K05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCmdFormatP2K05.Click
        Try

            'Call the commp2K to change the command format
            AnsGeneral = CommP2KPtr.SetCommandFormat("P2K05")

            'Set the Global
            CmdFormat = "P2K05"

            MenuCmdFormatP2K.Checked = False
            MenuCmdFormatP2K05.Checked = True

            SaveSetting("SBCM", "Settings", "CmdFormat", Trim("P2K05"))

        Catch ex As Exception

            Dim Scratch As String = ""
            ErrorHandler(ex, Scratch, Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Downloads SBCM_logfile.bin from the handset into a local .sbm text file the user names, then
    ''' runs ParseData on it and reports the time taken. PhoneFileOpen tracks the handset file and
    ''' sWriter the local one, so each exit path can release what it holds.
    ''' </summary>
    Private Sub cmdDownloadandParse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDownloadandParse.Click
        Dim RetVal As Integer
        Dim StartTime As DateTime
        Dim StopTime As DateTime
        Dim TotalTime As Long
        Dim SBMFilename As String
        Dim sWriter As System.IO.StreamWriter = Nothing
        Dim PhoneFileOpen As Boolean = False
        Dim Scratch As String
        Dim Hex As String

        Try

            ' Every control that could start another phone operation or change the mode stays
            ' disabled for the whole download. The success path, ErrorHere and the Catch enable them
            ' again and clear StopDownloading, so the next run does not stop at once.
            MenuSettings.Enabled = False
            cmdEnableLogging.Enabled = False
            cmdDisableLogging.Enabled = False
            cmdDeleteFile.Enabled = False
            cmdParsefromComputer.Enabled = False
            cmdDownloadandParse.Enabled = False
            ButtonCheckLoggingStatus.Enabled = False

            'Reset my button colors
            cmdDownloadandParse.BackColor = ButtonColorOrig

            SaveFileDialog1.Filter = "SBM Files (*.SBM)|*.SBM"
            SaveFileDialog1.Title = "Select filename and location to save log file to."
            SaveFileDialog1.DefaultExt = ".sbm"

            ' Cancelling leaves RetVal at 0, so ErrorHere reports a user abort without sending
            ' anything to the phone.
            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then

                SBMFilename = SaveFileDialog1.FileName

            Else

                GoTo ErrorHere

            End If

            ' Stop is enabled only once a destination is chosen; it sets StopDownloading, which
            ' the read loop checks before each request.
            cmdStop.Enabled = True
            cmdStop.Focus()

            lblStatus.Text = "Downloading log file from radio.  Please wait..."

            'Start the time
            StartTime = Now

            If RunAs = "RADIOCOMM" Then
                CmdFormat = CommP2KPtr.Command_Format

                If CmdFormat = "P2K05" Then
                    ExpectedAnswer = 6
                End If
            End If

            Hex = "SUSPEND"
            CommP2K(Hex, AnsP2K, "00", HexOut, True)

            Hex = txtDirectory.Text & "/SBCM_logfile.bin"
            Scratch = Ascii2Hex(Hex)
            Hex = "FSAC"
            CommP2K(Hex, AnsP2K, "0000000000000000" & Scratch, HexOut, True)

            ' The local writer is created only after the phone file opens, so on the -3 path
            ' sWriter is still Nothing and ErrorHere does not touch it. Passing False to
            ' StreamWriter overwrites any existing file of that name.
            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Or AnsP2K = TCStatusP2K.TCSuccess_DataP2K And HexOut = "00" Then
                PhoneFileOpen = True
                sWriter = New System.IO.StreamWriter(SBMFilename, False)
            Else
                RetVal = -3
                GoTo ErrorHere
            End If

' Read loop: one FSAC read per pass, with each reply appended as one text line of hex. A reply of
' exactly "08" ends the download, an empty reply or an answer other than ExpectedAnswer fails with
' -2, and anything else is stored and the loop repeats.
LoopHere:
            ' A stop request takes effect only at the top of a pass, after the previous read has
            ' returned.
            If StopDownloading = True Then
                RetVal = -1
                GoTo ErrorHere
            End If

            'Start the command
            Hex = "FSAC"
            CommP2K(Hex, AnsP2K, "0000000100000FA0", _
                                               HexOut, True)

            If AnsP2K = ExpectedAnswer Then
                If HexOut = "08" Then
                    GoTo ExitHere2
                ElseIf HexOut = "" Then
                    RetVal = -2
                    GoTo ErrorHere
                Else
                    System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
                    sWriter.WriteLine(HexOut)
                    GoTo LoopHere
                End If
            Else
                RetVal = -2
                GoTo ErrorHere
            End If

ExitHere2:
            ' Closing flushes the buffered lines to disk before ParseData reads the file by name
            ' below.
            sWriter.Close()

            Hex = "FSAC"
            ' On success the phone file is closed here, and a stop or failed read during download
            ' sends the same close from ErrorHere.
            CommP2K(Hex, AnsP2K, "00000004", HexOut, True)
            PhoneFileOpen = False

            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Or AnsP2K = TCStatusP2K.TCSuccess_DataP2K And HexOut = "00" Then
            Else
                RetVal = -3
                GoTo ErrorHere
            End If

            'Clear out all the globals
            NumberofTotalBytestoProcess = 0

            ' NumberofTotalBytestoProcess is reset just before this, so counts from an earlier
            ' parse do not carry over. Only RetVal 1 counts as success; any other value goes to
            ' ErrorHere, where -5 is reported as a parse error.
            ParseData(SBMFilename, RetVal)

            If RetVal = 1 Then
                StopTime = Now

                cmdDownloadandParse.BackColor = ButtonColorGreen
                ' The elapsed time is given in minutes from DateDiff and covers download and parse
                ' together.
                TotalTime = DateDiff(DateInterval.Minute, StartTime, StopTime)
                lblStatus.Text = "Downloaded and parse successfull in " & TotalTime & " minutes."
            Else
                GoTo ErrorHere
            End If

            cmdEnableLogging.Enabled = True
            cmdDisableLogging.Enabled = True
            cmdDeleteFile.Enabled = True
            cmdParsefromComputer.Enabled = True
            ButtonCheckLoggingStatus.Enabled = True
            cmdStop.Enabled = False
            cmdDownloadandParse.Enabled = True
            StopDownloading = False
            MenuSettings.Enabled = True

            Exit Sub

            'Some failure or cancel happened so reenable the buttons again
ErrorHere:
            'Take care of the parse error situation
            cmdDownloadandParse.BackColor = ButtonColorRed

            ' RetVal stays 0 unless ParseData, the stop check or a failed open, read or close sets
            ' it, so a cancelled save dialog lands in case 0. The codes are 1 success (handled
            ' above), 0 user abort, -1 stop during download, -2 read failure, -3 failed open or
            ' close of the phone file (Case Else) and -5 parse error. Cases -1 and -2 close the
            ' phone file, so the Catch does not close it again.
            PhoneFileOpen = False
            Select Case RetVal
                Case 0
                    lblStatus.Text = "Parsing aborted by user."
                ' sWriter is set in cases -2 and -1 because both arise only inside the read loop,
                ' after the writer was created.
                Case -2
                    lblStatus.Text = "Error during download and parse of log file."

                    Hex = "FSAC"
                    CommP2K(Hex, AnsP2K, "00000004", HexOut, True)

                    sWriter.Close()
                Case -1
                    lblStatus.Text = "Downloading aborted by user."

                    Hex = "FSAC"
                    CommP2K(Hex, AnsP2K, "00000004", HexOut, True)

                    sWriter.Close()
                Case -5
                    lblStatus.Text = "Error during parsing."
                Case Else
                    lblStatus.Text = "Error during download and parse of log file."
            End Select

            cmdEnableLogging.Enabled = True
            cmdDisableLogging.Enabled = True
            cmdDeleteFile.Enabled = True
            cmdParsefromComputer.Enabled = True
            cmdStop.Enabled = False
            cmdDownloadandParse.Enabled = True
            ButtonCheckLoggingStatus.Enabled = True
            StopDownloading = False
            MenuSettings.Enabled = True

        Catch ex As Exception

            Scratch = ""
            ErrorHandler(ex, Scratch, Nothing, Nothing)

            cmdEnableLogging.Enabled = True
            cmdDisableLogging.Enabled = True
            cmdDeleteFile.Enabled = True
            cmdParsefromComputer.Enabled = True
            cmdStop.Enabled = False
            cmdDownloadandParse.Enabled = True
            ButtonCheckLoggingStatus.Enabled = True
            StopDownloading = False
            MenuSettings.Enabled = True

            ' PhoneFileOpen is true only between a successful open and the close after the loop,
            ' so the Catch sends a close only when an exception is thrown while the handset file
            ' is held.
            If PhoneFileOpen Then
                Hex = "FSAC"
                CommP2K(Hex, AnsP2K, "00000004", HexOut, True)
            End If

            ' On the success, -1 and -2 paths the writer may already be closed, and closing a
            ' StreamWriter again is harmless; a failure here is reported through ErrorHandler
            ' instead of escaping the Catch.
            If Not sWriter Is Nothing Then
                Try
                    sWriter.Close()
                Catch exClose As Exception
                    ErrorHandler(exClose, Scratch, Nothing, Nothing)
                End Try
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Maps device messages to the connection picture: blue for modem arrival, pink for BLAN
    ''' connect, yellow for PST BLAN enumeration, red for removal. A plain device arrival takes its
    ''' colour from CommMode, so with CommMode = TCPIPUSB a GNPO arrival shows yellow; messages not
    ''' listed leave the image as it is.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Try
            If m.Msg = WM_PST_MDMDEVICE_ARRIVAL Or m.Msg = WM_GNPO_MDMDEVICE_ARRIVAL Or m.Msg = WM_MLINK_MDMDEVICE_ARRIVAL Then
                PictureBoxRadioConnection.Image = ImageBlue
            ElseIf m.Msg = WM_GNPO_BLAN_DEVICE_CONNECT Or m.Msg = WM_MLINK_BLAN_DEVICE_CONNECT Then
                PictureBoxRadioConnection.Image = ImagePink
            ElseIf m.Msg = WM_PST_BLAN_DEVICE_ENUMERATION Then
                PictureBoxRadioConnection.Image = ImageYellow
            ElseIf m.Msg = WM_PST_DEVICE_ARRIVAL Or m.Msg = WM_GNPO_DEVICE_ARRIVAL Or m.Msg = WM_MLINK_DEVICE_ARRIVAL Then
                If CommMode = CommModeType.PSTUSB Or CommMode = CommModeType.GNPOUSB Or CommMode = CommModeType.MLINKUSB Then
                    PictureBoxRadioConnection.Image = ImageGreen
                ElseIf CommMode = CommModeType.TCPIPUSB Or CommMode = CommModeType.MLINKTCPIPUSB Then
                    PictureBoxRadioConnection.Image = ImageYellow
                ElseIf CommMode = CommModeType.PSTTCPIPUSB Then
                    PictureBoxRadioConnection.Image = ImagePink
                End If
            ElseIf m.Msg = WM_GNPO_DEVICE_REMOVAL Or m.Msg = WM_PST_DEVICE_REMOVAL Or m.Msg = WM_MLINK_DEVICE_REMOVAL Then
                PictureBoxRadioConnection.Image = ImageRed
            End If

            ' Every message, matched or not, goes on to the base form so normal window handling
            ' continues.
            MyBase.WndProc(m)

        Catch ex As Exception

            Dim Scratch As String = ""
            ErrorHandler(ex, Scratch, Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Parses an .sbm file already on the computer, with the same ParseData call and RetVal codes
    ''' as the download but no phone traffic.
    ''' </summary>
    Private Sub cmdParsefromComputer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdParsefromComputer.Click
        Dim Retval As Integer
        Dim StartTime As DateTime
        Dim StopTime As DateTime
        Dim TotalTime As Long
        Dim SBMFilename As String

        Try

            MenuSettings.Enabled = False
            cmdEnableLogging.Enabled = False
            cmdDisableLogging.Enabled = False
            cmdDeleteFile.Enabled = False
            cmdDownloadandParse.Enabled = False
            ButtonCheckLoggingStatus.Enabled = False
            cmdParsefromComputer.Enabled = False

            'Reset my button colors
            cmdParsefromComputer.BackColor = ButtonColorOrig

            OpenFileDialog1.Filter = "SBM Files (*.SBM)|*.SBM"
            OpenFileDialog1.FilterIndex = 1
            ' Clearing FileName keeps the dialog from offering the previous choice.
            OpenFileDialog1.FileName = ""
            OpenFileDialog1.Title = "Select filename and location to open log file from."

            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then

                SBMFilename = OpenFileDialog1.FileName

            Else

                GoTo ErrorHere

            End If

            'Start the time
            StartTime = Now

            'Clear out all the globals
            NumberofTotalBytestoProcess = 0

            ParseData(SBMFilename, Retval)

            If Retval = 1 Then
                StopTime = Now

                TotalTime = DateDiff(DateInterval.Minute, StartTime, StopTime)
                lblStatus.Text = "Open and parse successfull in " & TotalTime & " minutes."
            Else
                GoTo ErrorHere
            End If

            cmdEnableLogging.Enabled = True
            cmdDisableLogging.Enabled = True
            cmdDeleteFile.Enabled = True
            cmdDownloadandParse.Enabled = True
            ButtonCheckLoggingStatus.Enabled = True
            cmdParsefromComputer.Enabled = True
            MenuSettings.Enabled = True

            Exit Sub

            'Some failure or cancel happened so reenable the buttons again
ErrorHere:
            cmdParsefromComputer.BackColor = ButtonColorRed
            ' Retval stays 0 when the dialog is cancelled, which gives the user-abort message; -5
            ' is the parse error, and any other value gets the generic message.
            Select Case Retval
                Case 0
                    lblStatus.Text = "Parsing aborted by user."
                Case -5
                    lblStatus.Text = "Error during parsing."
                Case Else
                    lblStatus.Text = "Error during open parse of log file from computer."
            End Select

            cmdEnableLogging.Enabled = True
            cmdDisableLogging.Enabled = True
            cmdDeleteFile.Enabled = True
            cmdDownloadandParse.Enabled = True
            ButtonCheckLoggingStatus.Enabled = True
            cmdParsefromComputer.Enabled = True
            MenuSettings.Enabled = True

        Catch ex As Exception

            Dim Scratch As String = ""
            ErrorHandler(ex, Scratch, Nothing, Nothing)

        End Try
    End Sub

    ''' <summary>
    ''' Raises both stop flags. The download loop reads StopDownloading at the top of each pass, and
    ''' the download clears it on every exit so a later run starts normally.
    ''' </summary>
    Private Sub cmdStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStop.Click
        Try

            StopParsing = True
            StopDownloading = True

        Catch ex As Exception

            Dim Scratch As String = ""
            ErrorHandler(ex, Scratch, Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' Reports whether logging is on by trying to open the marker file. If it opens, it is closed
    ''' again and Enable turns green; if the open fails, Disable turns green. If the open works but
    ''' the close fails, Exit Try leaves both buttons in their original colour.
    ''' </summary>
    Private Sub ButtonCheckLoggingStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCheckLoggingStatus.Click
        Dim Hex As String
        Dim Scratch As String

        Try

            cmdDisableLogging.BackColor = ButtonColorOrig
            cmdEnableLogging.BackColor = ButtonColorOrig

            'Suspending and reading in the very begninning
            Hex = "SUSPEND"
            CommP2K(Hex, AnsP2K, "00", HexOut, True)

            Hex = txtDirectory.Text & "/SBCM_enable_logging"
            Scratch = Ascii2Hex(Hex)

            Hex = "FSAC"
            CommP2K(Hex, AnsP2K, "0000000000000000" & Scratch, HexOut, True)

            If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Or AnsP2K = TCStatusP2K.TCSuccess_DataP2K And HexOut = "00" Then
                Hex = "FSAC"
                CommP2K(Hex, AnsP2K, "00000004", HexOut, True)

                If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Or AnsP2K = TCStatusP2K.TCSuccess_DataP2K And HexOut = "00" Then
                    cmdEnableLogging.BackColor = ButtonColorGreen
                Else
                    Exit Try
                End If
            Else
                cmdDisableLogging.BackColor = ButtonColorGreen
            End If

        Catch ex As Exception

            Scratch = ""
            ErrorHandler(ex, Scratch, Nothing, Nothing)

        End Try

    End Sub

    ''' <summary>
    ''' MLink over USB; WndProc treats it like the other USB modes and shows green on device
    ''' arrival.
    ''' </summary>
    Private Sub MenuMLinkUSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuMLinkUSB.Click
        Try

            CommMode = CommModeType.MLINKUSB

            'Make the menu item checked
            SetupUSBMode("MLINKUSB")

            MenuGNPOUSB.Checked = False
            MenuGNPOBLAN.Checked = False
            MenuPSTUSB.Checked = False
            MenuPSTBLAN.Checked = False
            MenuMLinkUSB.Checked = True
            MenuMLinkBLAN.Checked = False

            'set this setting in the registry
            SaveSetting("SBCM", "Settings", "CommMode", Trim("MLINKUSB"))

        Catch ex As Exception

            Dim Scratch As String = ""
            ErrorHandler(ex, Scratch, Nothing, Nothing)

        End Try

    End Sub

    Private Sub MenuMLinkBLAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuMLinkBLAN.Click
        Try

            ' MLink over BLAN saves MLINKTCPIPUSB and shows yellow on device arrival, the same as
            ' TCPIPUSB.
            CommMode = CommModeType.MLINKTCPIPUSB

            'Make the menu item checked
            SetupUSBMode("MLINKTCPIPUSB")

            MenuGNPOUSB.Checked = False
            MenuGNPOBLAN.Checked = False
            MenuPSTUSB.Checked = False
            MenuPSTBLAN.Checked = False
            MenuMLinkUSB.Checked = False
            MenuMLinkBLAN.Checked = True

            'Set this setting in the registry
            SaveSetting("SBCM", "Settings", "CommMode", Trim("MLINKTCPIPUSB"))

        Catch ex As Exception

            Dim Scratch As String = ""
            ErrorHandler(ex, Scratch, Nothing, Nothing)

        End Try

    End Sub
End Class
