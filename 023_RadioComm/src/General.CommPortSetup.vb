' Manages the device link: it opens or closes the serial port, changes the baud rate, checks for
' the security dongle, and locates a USB device. The main form's COM menus, baud-rate menus and
' status bar are updated to match. Port and baud rate are saved with SaveSetting. A baud-rate
' change first asks the device to switch and only then reopens the PC port at the new rate. All
' routines share the module-level result variables AnsGeneral, AnsQC and HexIn and the current
' port in CommPort.
Option Strict Off
Option Explicit On
Imports WindowsWidget.VB
Imports WindowsWidget.INIReader
Imports PhoneEngineController.PTEController.PTEModes
Imports PhoneEngineController.PTEController
Imports PhoneEngineController.PTEController.PTEPhoneModels
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports VB = Microsoft.VisualBasic

Partial Module General
    ''' <summary>
    ''' PortNumber -1 and 0 both close the port. Values 1 to 4 select that COM port. Any other value
    ''' leaves CommPort as it was, so the previous port is reopened with the new BaudRate.
    ''' </summary>
    Sub SetupCommPort(ByRef PortNumber As Integer, ByRef BaudRate As Integer)

        Try
            'Exit if PTE running...
            If RunFromPTE AndAlso (PTEEngine.CheckScenarioStatus = True) Then
                Exit Sub
            End If

            ' All four COM checks are cleared first so that at most one ends up checked.
            With FormMDIMainPtr
                .MenuCOM1.Checked = False
                .MenuCOM2.Checked = False
                .MenuCOM3.Checked = False
                .MenuCOM4.Checked = False

                Select Case PortNumber
                    Case -1
                        CommPort = -1
                        .StatusBarCP.Text = " Port: Closed "
                        .StatusBarBR.Text = " BR: N/A "
                        AnsGeneral = CommP2KPtr.CloseComPort()
                        ' After this jump, the CommPort >= 0 guard skips saving, so -1 closes the
                        ' port but keeps the last saved settings. Case 0 saves port "0".
                        GoTo SavePortSettings
                    Case 0
                        CommPort = 0
                        .StatusBarCP.Text = " Port: Closed "
                        .StatusBarBR.Text = " BR: N/A "
                        AnsGeneral = CommP2KPtr.CloseComPort()
                        GoTo SavePortSettings
                    Case 1
                        CommPort = 1
                        .MenuCOM1.Checked = True
                    Case 2
                        CommPort = 2
                        .MenuCOM2.Checked = True
                    Case 3
                        CommPort = 3
                        .MenuCOM3.Checked = True
                    Case 4
                        CommPort = 4
                        .MenuCOM4.Checked = True
                End Select
                ' The command timeout is set before the port is opened, so the open call already
                ' uses it.
                AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
                AnsGeneral = CommP2KPtr.SetupComPort(CommPort, BaudRate)
                ' A result of 1 means the port opened. Anything else marks the port closed (0) and
                ' shows it as closed in the status bar and menus.
                If AnsGeneral <> 1 Then
                    CommPort = 0
                    .MenuCOM1.Checked = False
                    .MenuCOM2.Checked = False
                    .MenuCOM3.Checked = False
                    .MenuCOM4.Checked = False
                    .StatusBarCP.Text = " Port: Closed "
                    .StatusBarBR.Text = " BR: N/A "
                Else
                    .StatusBarCM.Text = " Mode: RS232 "
                    ' Str puts a leading space before positive numbers, e.g. Str(3) = " 3", which
                    ' gives " Port:  3 ".
                    .StatusBarCP.Text = " Port: " & Str(CommPort) & " "
                    ' Rates other than 19200, 38400 and 115200 leave the BR text and the baud-rate
                    ' menu checks as they were.
                    Select Case BaudRate
                        Case 19200
                            .StatusBarBR.Text = " BR: " & Str(19.2) & " "
                        Case 38400
                            .StatusBarBR.Text = " BR: " & Str(38.4) & " "
                        Case 115200
                            .StatusBarBR.Text = " BR: " & Str(115.2) & " "
                    End Select
                    .StatusBarUSB.Text = ""
                    Select Case BaudRate
                        Case 19200
                            .MenuForceBaudRate19200.Checked = True
                            .MenuForceBaudRate38400.Checked = False
                            .MenuForceBaudRate115200.Checked = False
                        Case 38400
                            .MenuForceBaudRate19200.Checked = False
                            .MenuForceBaudRate38400.Checked = True
                            .MenuForceBaudRate115200.Checked = False
                        Case 115200
                            .MenuForceBaudRate19200.Checked = False
                            .MenuForceBaudRate38400.Checked = False
                            .MenuForceBaudRate115200.Checked = True
                    End Select
                End If
            End With
SavePortSettings:
            ' Trim removes Str's leading space, so 38400 is saved as "38400". After a failed open,
            ' CommPort is 0, so "0" is saved together with the rate that was attempted.
            If CommPort >= 0 Then
                SaveSetting("RadioComm", "Settings", "CommPort", Trim(Str(CommPort)))
                SaveSetting("RadioComm", "Settings", "BaudRate", Trim(Str(BaudRate)))
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' The device is switched first and the PC port follows only if that works. Reversing the order
    ''' would leave the two ends at different rates. The current CommPort is reused.
    ''' </summary>
    Sub SetBaudRate(ByRef Baud_Rate As Integer, ByRef DispResults As Boolean)

        Try
            ' Only 19200, 38400 and 115200 have a code here; for any other rate HexIn keeps its
            ' previous value.
            Select Case Baud_Rate
                Case 19200
                    HexIn = "0200"
                Case 38400
                    HexIn = "0300"
                Case 115200
                    HexIn = "0500"
            End Select

            CommQC("PhoneT_SetBaudRate", AnsQC, HexIn, "", True)

            ' AnsQC is read right after CommQC. When it is false, the PC port stays at its old
            ' rate.
            If AnsQC Then
                SetupCommPort(CommPort, Baud_Rate)
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Records when the check ran, then looks for the dongle through its COM object. If none is
    ''' found, or the driver object can't be created, a message is shown and End stops the whole
    ''' program.
    ''' </summary>
    Function CheckSecurityDongle() As Integer

        Dim Servername As String

        Try
            DongleCheckTime = Now
            Cursor.Current = Cursors.WaitCursor
            Try
                Dim Wibukey As Object = GetObject("", "wibukey.wibukey")
                Dim i As Short

                ' Subsystem 1 is tried first, then subsystem 2. The first one that reports a
                ' server name ends the search.
                For i = 1 To 2
                    Wibukey.UserCode = &HFFFFFF
                    Wibukey.FirmCode = &H300
                    Wibukey.UsedSubsystems = i
                    Wibukey.AccessSubsystem()

                    Servername = Wibukey.UsedSubsystem.ServerName

                    If Servername <> "" Then
                        Exit For
                    End If
                    ' This is reached only when subsystem 2 also gave an empty server name, so
                    ' both attempts have failed.
                    If ((i = 2) And (Servername = "")) Then
                        IntResponse = MsgBox("Cannot find Security Dongle.  Please make sure the security dongle is attached and retry.  Program cannot continue.", MsgBoxStyle.Critical, "Error")
                        End
                    End If
                Next

            Catch ex As Exception
                MsgBox("WIBU security dongle driver not installed on this computer.  Cannot access wibu driver to verify correct key.  Please download and install the WIBU security key driver from the CYVERA compass website.  Program cannot continue.", MsgBoxStyle.Critical, "Error")
                End
            End Try

            ' The cursor is restored only when a dongle was found, since every failure path has
            ' already ended the program.
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Function

    ''' <summary>
    ''' When the caller passes Results, the error box is suppressed and the raw result code is
    ''' returned through Results instead.
    ''' </summary>
    Function FindDevice(ByRef DoRetry As Boolean, Optional ByRef Results As Object = Nothing) As Integer

        Dim Msg As String

        Try
            Cursor.Current = Cursors.WaitCursor

            AnsGeneral = CommP2KPtr.USB_GetInterfaceHandle(DoRetry)

            Select Case AnsGeneral
                ' Only code 1 counts as found; any other code is treated as no device.
                Case 1   'Success
                    ' The TCP/IP-over-USB modes also need the IP address and port once the USB
                    ' handle is obtained.
                    If (CommMode = CommModeType.PSTTCPIPUSB Or CommMode = CommModeType.TCPIPUSB Or CommMode = CommModeType.MLINKTCPIPUSB) Then
                        GetIPandPort()
                    End If
                Case Else
                    Msg = "No device found."
                    If IsNothing(Results) Then
                        IntResponse = MsgBox(Msg, MsgBoxStyle.Critical, "Error")
                    End If
            End Select

            Cursor.Current = Cursors.Default
            If Not IsNothing(Results) Then
                Results = AnsGeneral
            End If
            ' The script step is recorded whether or not a device was found.
            If SaveScript Then
                CommP2KPtr.AddtoScriptBuffer("USBFINDDEVICE||")
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Function

End Module
