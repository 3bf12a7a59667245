' Checks the display DPI, works out from the command line whether the program runs standalone or
' under a PTE host, gets the CommP2K and CommQC COM objects, and loads the communication settings
' before showing the main form. Control runs strictly top to bottom. The hosted or standalone
' flags chosen early decide, at each later settings block, whether a value comes from the registry
' or from properties of the CommP2K and CommQC objects. Fatal conditions show a message box and
' then call End, which stops the process at once. Results go into module-level variables such as
' CommMode, BaudRate, MA and CmdTimeout, which the main form then uses.
Option Strict Off
Option Explicit On 

Imports VB = Microsoft.VisualBasic
Module Start
    ''' <summary>
    ''' Entry point. Fatal failures end the process with End instead of returning, so each later
    ''' step can assume the earlier pointers and flags were obtained.
    ''' </summary>
    Public Sub Main()

        Dim pos1 As Integer

        Dim parseRCAppPath() As String
        Dim CommPortString As String = ""
        Dim CommandFormatString As String = ""
        Dim InterfaceSelected As String = ""
        Dim CommBaudrate As String = ""
        Dim VirtualPortDescription As String

        Dim ExceptionError As Exception
        Dim fi As IO.FileInfo
        Dim DllDateTime As DateTime
        Dim ProcStart As Process
        Dim errString As String


        Dim Retries As String = ""
        Dim NetworkSocketsIPAddress As String = ""
        Dim NetworkSocketsPortNumber As String = ""

        ExceptionError = New Exception
        Dim CommandTimeoutString As String = ""


        ' Get hDC of the desktop.
        hDC = GetDC(GetDesktopWindow())
        ' Get SystemFontDPI.
        SystemFontDPI = GetDeviceCaps(hDC, LOGPIXELSX)
        ' Calculate the scaling factor.
        ScaleFactor = 96.0 / SystemFontDPI
        ' Check to see if system font is at 96 DPI LOGPIXELSX/LOGPIXELSY.
        IsSystemFontNormal = GetDeviceCaps(hDC, LOGPIXELSX) = 96
        'Release the DC for the desktop.
        ReleaseDC(GetDesktopWindow(), hDC)
        ' If the system font is not 96 then exit and send error message to user.

        If IsSystemFontNormal = False Then
            ' At 96 DPI the scale factor above is 1.0, and at 120 DPI it would be 0.8. This check
            ' rejects any value other than 96, so the program only continues at a factor of 1.0.
            IntResponse = MsgBox("RadioComm currently cannot run on a system that is using anything other than '96 dpi' for the system font size.  Change the system font size to the setting for '96 dpi' and restart RadioComm.  '96 dpi' is normally called either 'Normal' or 'Small'.  System DPI reported is " & SystemFontDPI, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
            End
        End If

        ' Check to see if file was run from PTE or PC or Standalone.
        If RunFromPTENET = False Then

            ' *Determine if starting from PTE
            ' ******Read Command line parameters to determine if starting from PTE
            parseRCAppPath = System.Environment.GetCommandLineArgs()

            ' The scan runs only when RunFromPTENET is not already True on entry.
            ' GetCommandLineArgs puts the executable path at index 0, so the scan covers that
            ' entry too. Matching is a case-insensitive substring test, so an argument only has to
            ' contain the word.
            For pos1 = 0 To UBound(parseRCAppPath)
                ' RUNFROMPTENET contains RUNFROMPTE, so this outer test catches both arguments and
                ' the inner test tells them apart.
                If InStr(1, UCase(parseRCAppPath(pos1)), "RUNFROMPTE") > 0 Then

                    If InStr(1, UCase(parseRCAppPath(pos1)), "RUNFROMPTENET") > 0 Then
                        RunFromPTENET = True
                        RunFromPTE = True
                    Else
                        RunFromPTE = True
                        RunFromPTENET = False
                    End If
                    ' The first PTE argument stops the scan, so a RUNFROMPC argument is only seen
                    ' if it comes before it.
                    Exit For
                Else
                    If InStr(1, UCase(parseRCAppPath(pos1)), "RUNFROMPC") > 0 Then
                        ' RunFromPC is never cleared here and the scan goes on, so a later PTE
                        ' argument can still set the PTE flags alongside it.
                        RunFromPC = True
                    End If
                End If
            Next
        End If
        ' Substring tests on the application path set RunFromVOB. Later, that flag sends dll
        ' loading and registration to a fixed folder instead of the application folder.
        If InStr(1, RCAppPath, "\\view\") Or InStr(1, RCAppPath, "pteg_test") Or InStr(1, RCAppPath, "source_code") Then
            RunFromVOB = True
        End If
        ' Compile selects the edition-specific branches below: the security check, the wording of
        ' the age warning, and the forced MA values.
        Compile = CompileType.FullVersion

        ProcStart = New Process()
        Try

            ' Runs a helper executable from the application folder, hidden, with its standard
            ' output captured, to decide whether USB may be used on this OS.
            ProcStart.StartInfo.FileName = IO.Path.Combine(RCAppPath, "OS_Driver_Checker.exe")
            ProcStart.StartInfo.Arguments = ""
            ProcStart.StartInfo.UseShellExecute = False
            ProcStart.StartInfo.CreateNoWindow = True
            ProcStart.StartInfo.RedirectStandardOutput = True
            ProcStart.Start()
            ' ReadToEnd blocks until the helper closes its output, so startup waits for it.
            errString = ProcStart.StandardOutput.ReadToEnd()

            ' Any output that contains TRUE in any letter case enables USB. For example, "usb:
            ' true" counts.
            If UCase(errString).Contains("TRUE") = True Then
                OKToUseUSBwiththisOSVersion = True
            Else
                OKToUseUSBwiththisOSVersion = False
            End If

        Catch ex As Exception
            ' A missing or failing helper is not fatal; USB is simply turned off.
            OKToUseUSBwiththisOSVersion = False
        End Try


        ' Create the File Information object for RadioComm.exe
        fi = New IO.FileInfo(System.Reflection.Assembly.GetExecutingAssembly.Location)
        ' Get the last modification time of RadioComm.exe
        DllDateTime = fi.LastWriteTime
        ' Destroy the FileInfo object
        fi = Nothing

        ' Compare the last modification time with the current time
        ' --> If it is more than 60 days, Flag it to the user that it may be an out of date version.
        'Note: the DateDiff function returns the number of "datepart" periods between the two given dates. 
        If DateDiff(DateInterval.Day, DllDateTime, DateAndTime.Now) > 60 Then
            If (Compile = CompileType.ServiceEdition) Then
                IntResponse = MsgBox("This version of RadioComm is more than 2 months old.  This version may be out of date.  Please contact your Pritatro Service Support Representative.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Warning!")
            Else
                IntResponse = MsgBox("This version of RadioComm is more than 2 months old.  This version may be out of date.  Please visit the PDO Compass webpage and download the latest version of RadioComm.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Warning!")
            End If
        End If

        ' Only register the dlls when run in standalone mode
        If RunFromPTE = False And RunFromPC = False Then
            ' LoadDll is given a folder, a file and a class name, and its result becomes the
            ' CommP2K or CommQC pointer. This block runs only when neither RunFromPTE nor
            ' RunFromPC is set.
            Try
                If RunFromVOB = True Then
                    CommP2KPtr = EnginePtr.LoadDll("D:\vault_working_folder\.net\PhoneComm_Release_Files", "PhoneComm.dll", "CommP2K")
                    CommQCPtr = EnginePtr.LoadDll("D:\vault_working_folder\.net\PhoneComm_Release_Files", "PhoneComm.dll", "CommQC")
                Else
                    CommP2KPtr = EnginePtr.LoadDll(RCAppPath, "PhoneComm.dll", "CommP2K")
                    CommQCPtr = EnginePtr.LoadDll(RCAppPath, "PhoneComm.dll", "CommQC")
                End If

                ' Registration through regsvr32 happens only when VBNetDll is False. Shell starts
                ' regsvr32 silent and hidden and returns without waiting for it to finish.
                If VBNetDll = False Then
                    If RunFromVOB = True Then
                        ShellReturn = Shell("regsvr32 /s """ & "D:\vault_working_folder\.net\PhoneComm_Release_Files" & "\PhoneComm.dll" & """", AppWinStyle.Hide)
                    Else
                        ' Outside a development checkout, the copy in the fixed folder is
                        ' unregistered first. Then the copy beside the executable and one more dll
                        ' at a fixed path are registered.
                        ShellReturn = Shell("regsvr32 /u /s """ & "D:\vault_working_folder\.net\PhoneComm_Release_Files" & "\PhoneComm.dll" & """", AppWinStyle.Hide)
                        ShellReturn = Shell("regsvr32 /s """ & RCAppPath & "\phonecomm.dll" & """", AppWinStyle.Hide)
                        ShellReturn = Shell("regsvr32 /s """ & "c:\program files\wibukey\bin\wibukey.dll" & """", AppWinStyle.Hide)
                    End If
                End If

            Catch
                ' Any exception from loading or registering ends the program after this message.
                MsgBox("Error registering the PhoneComm.dll file.  Most likely cause is a missing file in: c:\windows\system32\regsvr32.exe.  Goto this link to download the file: http://download.microsoft.com/download/access95/util5/1/win98/en-us/regsv32a.exe", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                End
            End Try
        End If

        ' There are three ways to get the pointers. Non-hosted runs create the COM classes
        ' directly, a PTENET host is asked through PTE.ClassEngine, and any other PTE run is asked
        ' through PTE.Engine.
        If RunFromPTE = False Then
            ' Grab the pointers to the CommP2K and CommQC Classes
            Try
                If VBNetDll = False Then
                    ' GetObject with an empty path and a class name creates a new instance of that
                    ' registered class. When VBNetDll is True, nothing is created here.
                    CommP2KPtr = GetObject("", "PhoneComm.CommP2K")
                    CommQCPtr = GetObject("", "PhoneComm.CommQC")
                End If
            Catch ex As Exception
                MsgBox("Error in getting the pointer to CommP2K and/or CommQC.  Error number: " & ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                End
            End Try

        ElseIf RunFromPTENET = True Then
            Try

                PTEEngine = GetObject("", "PTE.ClassEngine")
                ' Found is read after each lookup. Zero means the host has no object of that name,
                ' and the program ends.
                CommP2KPtr = PTEEngine.GetObjectReference("CommP2K", Found)
                If Found = 0 Then
                    MsgBox("Error in getting the pointer to CommP2K from PTE .NET.  Object was not found.  Error number: " & ExceptionError.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                    End
                End If

                CommQCPtr = PTEEngine.GetObjectReference("CommQC", Found)
                If Found = 0 Then
                    MsgBox("Error in getting the pointer to CommQC from PTE .NET.  Object was not found.  Error number: " & ExceptionError.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                    End
                End If
                ' Only the PTENET path takes its version string from the host.
                RCVersion = RCVersionfromPTE
            Catch ex As Exception
                MsgBox("Error in getting the pointer to CommP2K and/or CommQC from PTE .NET.  Error number: " & ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                End
            End Try

        Else
            ' Grab the pointers to the PTE's Comm Class
            Try
                ' The CommQC lookup is checked immediately. The CommP2K lookup's Found is only
                ' checked after the Try block.
                PTEEngine = GetObject("", "PTE.Engine")
                CommQCPtr = PTEEngine.GetObjectReference("CommQC", Found)
                If Found = 0 Then
                    MsgBox("Error in getting the pointer to CommQC.  Object was not found.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                    End
                End If
                CommP2KPtr = PTEEngine.GetObjectReference("CommP2K", Found)

            Catch ex As Exception
                MsgBox("Error in getting the pointer to CommP2K and/or CommQC.  Error number: " & ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                End
            End Try
            ' By this point Found holds the CommP2K result, because a failed CommQC lookup has
            ' already ended the program.
            If Found = 0 Then
                MsgBox("Error in getting the pointer to CommP2K and/or CommQC.  Error number: " & ExceptionError.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                End
            End If

        End If
        '******************************************************************************************************************
        Select Case Compile
            ' Only the ServiceEdition build turns on and runs the security key check. Every other
            ' edition passes straight through.
            Case CompileType.ServiceEdition
                PerformSecurityKeyCheck = True
                Call CheckSecurityDongle()
            Case Else   ' MLTorlalioCare and CellDealer and PDS.
        End Select

        ' Runs after both COM pointers are set and before any setting is read.
        Call InitializeObjects()

        ' Get last settings used from registry.
        If RunFromPTE = False Then
            ' Non-hosted runs keep the interface choice in the registry as a mode-number string.
            ' An empty value means nothing has been saved yet.
            InterfaceSelected = GetSetting("RadioComm", "Settings", "CommMode", "")
            If InterfaceSelected = VB.vbNullString Then
                ' The first default depends on DefaultDriver. If DefaultDriver matches none of the
                ' three cases, an empty string is saved and Val turns it into mode 0 below.
                Select Case DefaultDriver
                    Case "MLINK" ' if mlinkusb or mlinkbasic mode, default to mode 7 or 8 (49 to 55)
                        InterfaceSelected = "7"
                    Case "PST" ' if pstusb or pstbasic mode, default to mode 5
                        InterfaceSelected = "5"
                    Case "GNPO"
                        InterfaceSelected = "2"
                End Select
                Call SaveSetting("RadioComm", "Settings", "CommMode", InterfaceSelected)
            Else
                ' A saved mode that belongs to another driver family is remapped to its
                ' counterpart and saved back. For example, with PST a saved 8 becomes 6, and with
                ' MLINK a saved 5 becomes 7. Modes that don't match any of the remap tests are
                ' left as they are.
                Select Case DefaultDriver
                    Case "MLINK" ' if mlinkusb or mlinkbasic mode, default to mode 7 or 8 (49 to 55)
                        If InterfaceSelected = "3" Or InterfaceSelected = "6" Then ' if mlinkbasic modes, then switch to mlinkusb modes
                            InterfaceSelected = "8"
                            Call SaveSetting("RadioComm", "Settings", "CommMode", InterfaceSelected)
                        ElseIf InterfaceSelected = "2" Or InterfaceSelected = "5" Then
                            InterfaceSelected = "7"
                            Call SaveSetting("RadioComm", "Settings", "CommMode", InterfaceSelected)
                        ElseIf InterfaceSelected = "4" Then
                            InterfaceSelected = "9"
                            Call SaveSetting("RadioComm", "Settings", "CommMode", InterfaceSelected)
                        End If
                    Case "PST" ' if pstusb or pstbasic mode, default to mode 5
                        If InterfaceSelected = "3" Or InterfaceSelected = "8" Then ' if pstusb modes, then switch to pstbasic modes
                            InterfaceSelected = "6"
                            Call SaveSetting("RadioComm", "Settings", "CommMode", InterfaceSelected)
                        ElseIf InterfaceSelected = "2" Or InterfaceSelected = "7" Then
                            InterfaceSelected = "5"
                            Call SaveSetting("RadioComm", "Settings", "CommMode", InterfaceSelected)
                        ElseIf InterfaceSelected = "9" Then
                            InterfaceSelected = "4"
                            Call SaveSetting("RadioComm", "Settings", "CommMode", InterfaceSelected)
                        End If
                    Case "GNPO"
                        ' For GNPO, a saved 6 or 8 becomes 3, a 5 or 7 becomes 2, and a 9 becomes
                        ' 4.
                        If InterfaceSelected = "6" Or InterfaceSelected = "8" Then
                            InterfaceSelected = "3"
                            Call SaveSetting("RadioComm", "Settings", "CommMode", InterfaceSelected)
                        ElseIf InterfaceSelected = "5" Or InterfaceSelected = "7" Then
                            InterfaceSelected = "2"
                            Call SaveSetting("RadioComm", "Settings", "CommMode", InterfaceSelected)

                        ElseIf InterfaceSelected = "9" Then
                            InterfaceSelected = "4"
                            Call SaveSetting("RadioComm", "Settings", "CommMode", InterfaceSelected)
                        End If
                End Select
            End If
            ' Val stops at the first character that can't be part of a number. So "7" gives mode 7
            ' and an empty string gives 0.
            CommMode = CType(Val(InterfaceSelected), CommModeType)
        Else ' Else Runfrom PTE
            ' Hosted runs take the mode name from the CommP2K object. A name that matches none of
            ' these tests leaves CommMode at its earlier value.
            InterfaceSelected = CType(CommP2KPtr.COM_Mode, String)
            If (InterfaceSelected = "RS232") Then
                CommMode = CommModeType.RS232
            End If
            If (InterfaceSelected = "TCPIPUSB") Then
                CommMode = CommModeType.TCPIPUSB
            End If
            If (InterfaceSelected = "USB") Then
                ' The host's plain USB name maps to the GNPOUSB mode.
                CommMode = CommModeType.GNPOUSB
            End If
            If (InterfaceSelected = "PSTTCPIPUSB") Then
                CommMode = CommModeType.PSTTCPIPUSB
            End If
            If (InterfaceSelected = "PSTUSB") Then
                CommMode = CommModeType.PSTUSB
            End If
            If (InterfaceSelected = "MLINKTCPIPUSB") Then
                CommMode = CommModeType.MLINKTCPIPUSB
            End If
            If (InterfaceSelected = "MLINKUSB") Then
                CommMode = CommModeType.MLINKUSB
            End If

        End If

        ' Get network sockets IP address from registry.
        If RunFromPTE = False Then
            ' On first run, the current NetworkSocketsIP is written to the registry as the saved
            ' value. After that, the saved address replaces it.
            NetworkSocketsIPAddress = GetSetting("RadioComm", "Settings", "SocketsIP", "")
            If NetworkSocketsIPAddress = VB.vbNullString Then
                SaveSetting("RadioComm", "Settings", "SocketsIP", NetworkSocketsIP)
            Else
                NetworkSocketsIP = NetworkSocketsIPAddress
            End If
        Else
            ' Hosted runs keep the existing address when the host reports an empty one.
            NetworkSocketsIPAddress = CType(CommP2KPtr.Sockets_IP, String)
            If Not (NetworkSocketsIPAddress = VB.vbNullString) Then
                NetworkSocketsIP = NetworkSocketsIPAddress
            End If
        End If

        ' Get network sockets port number from registry.
        If RunFromPTE = False Then
            NetworkSocketsPortNumber = GetSetting("RadioComm", "Settings", "SocketsPort", "")
            If NetworkSocketsPortNumber = VB.vbNullString Then
                SaveSetting("RadioComm", "Settings", "SocketsPort", CStr(NetworkSocketsPort))
            Else
                ' CInt throws for a stored port that isn't numeric, and no handler surrounds this
                ' read. The Val-based reads below instead turn such text into 0.
                NetworkSocketsPort = CInt(NetworkSocketsPortNumber)
            End If
        Else
            NetworkSocketsPortNumber = CType(CommP2KPtr.Sockets_Port, String)
            If Not (NetworkSocketsPortNumber = VB.vbNullString) Then
                NetworkSocketsPort = CInt(NetworkSocketsPortNumber)
            End If
        End If


        If RunFromPTE = False Then
            CommPortString = GetSetting("RadioComm", "Settings", "CommPort", "")
            If CommPortString = VB.vbNullString Then
                CommPortString = "1"
                SaveSetting("RadioComm", "Settings", "CommPort", CommPortString)
            End If
            ' Val keeps only a leading number. For example, "3" gives port 3, but "COM3" gives 0.
            CommPort = CInt(Val(CommPortString))
        Else
            ' Hosted runs take port, baud rate, command timeout, command format and virtual ports
            ' from the host objects and never write them to the registry.
            CommPort = CommP2KPtr.COM_PortNumber
        End If

        ' Get Baudrate from registry.
        If RunFromPTE = False Then
            CommBaudrate = GetSetting("RadioComm", "Settings", "BaudRate", "")
            If CommBaudrate = VB.vbNullString Then
                CommBaudrate = "19200"
                SaveSetting("RadioComm", "Settings", "BaudRate", CommBaudrate)
            End If
            ' When nothing is saved, the standalone baud rate starts at 19200 and is stored.
            BaudRate = CInt(Val(CommBaudrate))
        Else
            BaudRate = CommP2KPtr.COM_BaudRate
        End If

        ' Moved this reading of the P2K Baud rate out of the IF construct above because in the PTE mode 
        ' there is no baud rate for the P2K as there is no variable to read in PTE object model.
        CommBaudrate = GetSetting("RadioComm", "Settings", "BaudRateP2K", "")
        ' The P2K, QC and default rates are each stored once with their own default (19200, 38400
        ' and 19200) and read back after that, in every mode.
        If CommBaudrate = VB.vbNullString Then
            CommBaudrate = "19200"
            SaveSetting("RadioComm", "Settings", "BaudRateP2K", CommBaudrate)
        End If
        BaudRateP2K = CInt(Val(CommBaudrate))

        CommBaudrate = GetSetting("RadioComm", "Settings", "BaudRateQC", "")
        If CommBaudrate = VB.vbNullString Then
            CommBaudrate = "38400"
            SaveSetting("RadioComm", "Settings", "BaudRateQC", CommBaudrate)
        End If
        BaudRateQC = CInt(Val(CommBaudrate))

        CommBaudrate = GetSetting("RadioComm", "Settings", "BaudRateDefault", "")
        If CommBaudrate = VB.vbNullString Then
            CommBaudrate = "19200"
            SaveSetting("RadioComm", "Settings", "BaudRateDefault", CommBaudrate)
        End If
        ' Worked case: a default of 115200 with P2K still at 19200 raises P2K to 115200 and saves
        ' it. CommBaudrate stays at 115200, so BaudRateDefault is 115200 too. Unlike Val, CDbl
        ' throws on non-numeric text.
        If CDbl(CommBaudrate) = 115200 And BaudRateP2K = 19200 Then
            'VALIDATION - correct the default being set to 19200 
            CommBaudrate = CStr(115200)
            SaveSetting("RadioComm", "Settings", "BaudRateP2K", CommBaudrate)
            BaudRateP2K = 115200
        End If

        BaudRateDefault = CInt(Val(CommBaudrate))

        ' Get the Marketing Area from registry
        MA = CType(Val(GetSetting("RadioComm", "Settings", "LastMA")), MAType)
        ' LastMA and LastSubMA are read with no default argument, so a missing value comes back as
        ' an empty string and Val turns it into 0.
        SubMA = CType(Val(GetSetting("RadioComm", "Settings", "LastSubMA")), SubMAType)
        ' Normalises the saved marketing area pair. CDMA is rewritten to CDMA1X and TDMA to GSM.
        ' Where a case lists allowed SubMA values, any other SubMA becomes that area's catch-all
        ' value. An MA that matches no case keeps its SubMA unchanged.
        Select Case (MA)
            Case MAType.CDMA
                MA = MAType.CDMA1X
                SubMA = SubMAType.i510x
            Case MAType.TDMA
                MA = MAType.GSM
                ' -1 is the value the edition overrides below test for before assigning a default
                ' SubMA.
                SubMA = CType(-1, SubMAType)
            Case MAType.i3G
                ' The empty Case branches keep SubMA as it is. Only values outside the listed ones
                ' reach Case Else.
                Select Case (SubMA)
                    Case SubMAType.i6280
                    Case SubMAType.i6246
                    Case SubMAType.i3gallothers
                    Case Else
                        SubMA = SubMAType.i3gallothers
                End Select
            Case MAType.GSM, MAType.i3GSM
                Select Case (SubMA)
                    Case SubMAType.i3gsmallothers    'RC2.58.11
                    Case SubMAType.i7201
                    Case Else
                        SubMA = SubMAType.i3gsmallothers
                End Select
            Case MAType.CDMA1X
                Select Case (SubMA)
                    Case SubMAType.i6280
                        ' For CDMA1X with SubMA i6280, MA moves to i3G and SubMA is kept. The i3G
                        ' block does not run again in this pass.
                        MA = MAType.i3G
                End Select
            Case MAType.Common
                Select Case SubMA
                    Case SubMAType.i6x00
                    Case SubMAType.icommonallothers
                    Case SubMAType.iKeystone
                    Case Else
                        SubMA = SubMAType.icommonallothers
                End Select
        End Select
        ' Edition overrides run after normalisation and take precedence over the saved values.
        ' They assign numeric area codes converted from strings.
        If Compile = CompileType.GSMODM Or (Compile = CompileType.GSMODMBasic) Then
            MA = CType("2", Short)
            SubMA = CType(-1, SubMAType)
        End If
        If Compile = CompileType.CDMAODM Then
            MA = CType("4", Short)
            ' Only a SubMA of -1 is replaced here; a saved one is kept.
            If SubMA = CType(-1, SubMAType) Then
                'Force P2K670
                SubMA = SubMAType.i6100
            End If
        End If
        If Compile = CompileType.CommonODMMotOnly Then    'RC2.58.11
            MA = CType("7", Short)
            SubMA = SubMAType.icommonallothers
        End If
        If Compile = CompileType.i3GODM Then
            MA = CType("5", Short)
            If SubMA = CType(-1, SubMAType) Then
                SubMA = SubMAType.i3gallothers
            End If
        End If
        If Compile = CompileType.GSM_3G_3GSM Then
            ' This edition accepts only GSM, i3G or i3GSM. Any other area is replaced with code 2
            ' and SubMA -1.
            If MA <> MAType.GSM And MA <> MAType.i3G And MA <> MAType.i3GSM Then
                MA = CType("2", Short)
                SubMA = CType(-1, SubMAType)
            End If
        End If
        ' Get Max Number of Command Retries from Registry
        Retries = GetSetting("RadioComm", "Settings", "CommandRetries", "")
        ' Str puts a leading space before non-negative numbers, so Trim makes the stored value "0"
        ' rather than " 0". A non-numeric saved value gives 0 retries through Val.
        If Retries = VB.vbNullString Then
            CmdRetries = 0
            Call SaveSetting("RadioComm", "Settings", "CommandRetries", Trim(Str(CmdRetries)))
        Else
            CmdRetries = CShort(Val(Retries))
        End If

        ' Get Command Timeout from Registry
        If RunFromPTE = False Then
            CommandTimeoutString = GetSetting("RadioComm", "Settings", "CommandTimeout", "")
            If CommandTimeoutString = VB.vbNullString Then
                ' The default command timeout of 15 is stored once. CSng(Val(...)) also accepts
                ' fractional values, for example "2.5".
                CmdTimeout = 15
                Call SaveSetting("RadioComm", "Settings", "CommandTimeout", Trim(Str(CmdTimeout)))
            Else
                CmdTimeout = CSng(Val(CommandTimeoutString))
            End If
        Else
            CmdTimeout = CommP2KPtr.COM_CmdTimeout

        End If

        ' Get FSAC Command Timeout from Registry
        CommandTimeoutString = GetSetting("RadioComm", "Settings", "FSACCommandTimeout", "")
        If CommandTimeoutString = VB.vbNullString Then
            ' The FSAC timeout has its own default of 600 and comes from the registry in every
            ' mode, hosted runs included.
            FSACCmdTimeout = 600
            Call SaveSetting("RadioComm", "Settings", "FSACCommandTimeout", Trim(Str(FSACCmdTimeout)))
        Else
            FSACCmdTimeout = CSng(Val(CommandTimeoutString))
        End If

        ' Get the SPPT State Mode (TRUE or FALSE)
        SPPTState = GetSetting("RadioComm", "Settings", "SPPTState", "")
        ' SPPTState stays a string. Any non-empty saved text is used unchanged, not only TRUE or
        ' FALSE.
        If SPPTState = VB.vbNullString Then
            SPPTState = "TRUE"
            SaveSetting("RadioComm", "Settings", "SPPTState", "TRUE")
        End If

        ' Get the last command format from Registry, and setup the menu's accordingly.
        If RunFromPTE = False Then
            CommandFormatString = GetSetting("RadioComm", "Settings", "CommandFormat", "")
            If CommandFormatString = VB.vbNullString Then
                CmdFormat = "P2K"
                SaveSetting("RadioComm", "Settings", "CommandFormat", Trim(CmdFormat))
            Else
                ' A saved JUIX format is converted to P2K05 and written back, so later runs read
                ' P2K05 directly.
                If CommandFormatString = "JUIX" Then  'hard to change the Registry due to project and file names, changed here
                    CmdFormat = "P2K05"
                    SaveSetting("RadioComm", "Settings", "CommandFormat", Trim(CmdFormat))
                Else
                    CmdFormat = CommandFormatString
                End If
            End If
        Else
            CmdFormat = CommP2KPtr.Command_Format
        End If

        ' Get last QC and P2K Virtual Port from Registry
        If RunFromPTE = False Then
            ' The QC and P2K virtual ports both default to 0 and are saved back on first run.
            VirtualPortDescription = GetSetting("RadioComm", "Settings", "VirtualPortQC", "")
            If VirtualPortDescription = VB.vbNullString Then
                VirtualPortQC = 0
                SaveSetting("RadioComm", "Settings", "VirtualPortQC", Trim(CStr(VirtualPortQC)))
            Else
                VirtualPortQC = CShort(Val(VirtualPortDescription))
            End If

            VirtualPortDescription = GetSetting("RadioComm", "Settings", "VirtualPortP2K", "")
            If VirtualPortDescription = VB.vbNullString Then
                VirtualPortP2K = 0
                SaveSetting("RadioComm", "Settings", "VirtualPortP2K", Trim(CStr(VirtualPortP2K)))
            Else
                VirtualPortP2K = CShort(Val(VirtualPortDescription))
            End If
        Else
            ' Hosted runs read each object's own Virtual_Port. Val turns non-numeric text into 0,
            ' and CShort overflows above 32767.
            VirtualPortDescription = CommP2KPtr.Virtual_Port
            VirtualPortP2K = CShort(Val(VirtualPortDescription))

            VirtualPortDescription = CommQCPtr.Virtual_Port
            VirtualPortQC = CShort(Val(VirtualPortDescription))
        End If

        ' The splash is shown only after all the settings above are loaded. After that, a PTENET
        ' run only calls Show, which returns at once, so Main ends with the form still open. Other
        ' runs block in Application.Run until the main form closes.
        Show_Splash()

        'Finally re-assign the Main Dialog box color from background to face
        FormMDIMainPtr.BackColor = System.Drawing.SystemColors.Control 'OLE &H8000000F (button face), which Mono's FromOle does not map


        ' If the program is not being run from PTE .net then show the main form, else
        '   run the form in PTE .net
        If RunFromPTENET = True Then
            ' Show the form in PTE .net
            FormMDIMainPtr.Show()
        Else
            ' Otherwise the program is being run in Standalone mode so run the message loop on the main form.
            System.Windows.Forms.Application.Run(FormMDIMainPtr)
        End If

    End Sub
End Module
