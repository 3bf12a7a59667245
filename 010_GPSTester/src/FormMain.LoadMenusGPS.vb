' Builds the main GPS tester window: on load it locates the COMMP2K object, prepares the
' connection-status icons, and restores the saved communication mode and command format. It then
' keeps a status picture current from custom window messages and sends GPS commands through
' CommP2K from button clicks. The menu handlers and the GPS buttons share form-level state:
' CommP2KPtr, CommMode, CmdFormat, HexIn/HexOut and the shrunken images. Load must finish the
' COMMP2K lookup and the image loading first, because the menu handlers call into CommP2KPtr and
' WndProc swaps in the images Load prepared.
Option Explicit On

Imports VB = Microsoft.VisualBasic

Imports System.ComponentModel
Imports System.Security.Permissions

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' Declared WithEvents so the Handles clauses in the GPS region can bind to these controls; the
    ''' two text boxes supply the update rate and count for the SEEM logging command.
    ''' </summary>
    Public WithEvents cmdGPSLoggingModeMMC As System.Windows.Forms.Button
    Public WithEvents cmdGPSLoggingModeSEEM As System.Windows.Forms.Button
    Public WithEvents txtGPSLoggingModeUpdateRate As System.Windows.Forms.TextBox
    Public WithEvents txtGPSLoggingModeNumberUpdates As System.Windows.Forms.TextBox
    Public WithEvents cmdGPSBatteryPowerControl As System.Windows.Forms.Button
    Public WithEvents cmdGPSExternalPowerControl As System.Windows.Forms.Button
    Public WithEvents cmdGPSNormalPowerControl As System.Windows.Forms.Button
    Public WithEvents cmdGPSTestModeExit As System.Windows.Forms.Button
    Public WithEvents cmdGPSTestModeEnter As System.Windows.Forms.Button
#End Region

    Private Sub FormMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try

            ' The version string is built once here and shown in the title bar before anything
            ' that can fail, so it appears even if the COMMP2K lookup aborts.
            GPSTVersion = StripVersion()
            FormMainPtr.Text = "GPS Tester v" & GPSTVersion
            FormMainPtr.StartPosition = FormStartPosition.CenterScreen

            ' Found is read back after the call, and the code treats zero as no reference
            ' returned.
            CommP2KPtr = Engine.GetObjectReference("COMMP2K", Found)

            ' Returning right after Close keeps the rest of Load from calling SetCmdTimeout and
            ' the menu handlers on a CommP2KPtr that was not found.
            If Found = 0 Then
                IntResponse = CInt(MsgBox("Could not find COMMP2K pointer.  Check settings and retry.  Cannot continue.", MsgBoxStyle.Critical, "Error"))
                FormMainPtr.Close()
                Return
            End If

            ' Each icon is read from the application folder; if a file cannot be read the
            ' exception jumps to the Catch, skipping the rest of Load, including the timeout and
            ' the restored settings.
            ImageRed = Image.FromFile(IO.Path.Combine(GPSTAppPath, "Red.gif"))
            ImageBlue = Image.FromFile(IO.Path.Combine(GPSTAppPath, "Blue.gif"))
            ImageGreen = Image.FromFile(IO.Path.Combine(GPSTAppPath, "Green.gif"))
            ImagePink = Image.FromFile(IO.Path.Combine(GPSTAppPath, "Pink.gif"))
            ImageYellow = Image.FromFile(IO.Path.Combine(GPSTAppPath, "Yellow.gif"))
            ' ShrinkImage disposes the image it receives, so each variable must be reassigned with
            ' the returned 20x20 thumbnail and the full-size image is never touched again.
            ImageBlue = ShrinkImage(ImageBlue)
            ImageRed = ShrinkImage(ImageRed)
            ImageGreen = ShrinkImage(ImageGreen)
            ImagePink = ShrinkImage(ImagePink)
            ImageYellow = ShrinkImage(ImageYellow)


            ' Red is the starting state and is also the state WndProc restores on any
            ' device-removal message.
            PictureBoxRadioConnection.Image = ImageRed

            ' In RADIOCOMM mode the settings menu and connection indicator are hidden, and the
            ' command format is taken from the COMMP2K object rather than from the saved settings.
            If RunAs = "RADIOCOMM" Then
                MenuSettings.Visible = False
                txtStatus.Visible = False
                lblRadioConnection.Visible = False
                PictureBoxRadioConnection.Visible = False

                CmdFormat = CStr(CommP2KPtr.Command_Format)

                ' The command timeout is applied in both branches before any command can be sent.
                AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)

            Else
                MenuSettings.Visible = True
                txtStatus.Visible = True
                lblRadioConnection.Visible = True
                PictureBoxRadioConnection.Visible = True

                AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)

                ' Both values default to an empty string when nothing has been saved yet, which
                ' sends them to the Case Else fallbacks below.
                Dim CommModeGetSetting As String = GetSetting("GPST", "Settings", "CommMode", "")
                Dim CmdFormatGetSetting As String = GetSetting("GPST", "Settings", "CmdFormat", "")

                ' Saved modes are restored by calling the same click handlers the menu uses, so
                ' CommMode, SetupUSBMode, the check marks and the saved value all stay consistent.
                ' The strings here must match exactly what each handler saves, or the choice falls
                ' back to USB on the next start.
                Select Case CommModeGetSetting
                    Case "USB" : MenuGNPOUSB_Click(FormMainPtr, New System.EventArgs)
                    Case "TCPIPUSB" : MenuGNPOBLAN_Click(FormMainPtr, New System.EventArgs)
                    Case "PSTUSB" : MenuPSTUSB_Click(FormMainPtr, New System.EventArgs)
                    Case "PSTTCPIPUSB" : MenuPSTBLAN_Click(FormMainPtr, New System.EventArgs)
                    Case "MLINKUSB" : MenuMLinkUSB_Click(FormMainPtr, New System.EventArgs)
                    Case "MLINKTCPIPUSB" : MenuMLinkBLAN_Click(FormMainPtr, New System.EventArgs)
                    ' Covers a first run (empty setting) or any unrecognised value: GNPO over USB
                    ' is selected and "USB" is written back.
                    Case Else
                        MenuGNPOUSB_Click(FormMainPtr, New System.EventArgs)
                        SaveSetting("GPST", "Settings", "CommMode", Trim("USB"))

                End Select

                ' Same restore pattern for the command format; anything other than "P2K05" ends up
                ' as P2K and is saved as such.
                Select Case CmdFormatGetSetting
                    Case "P2K" : MenuCmdFormatP2K_Click(FormMainPtr, New System.EventArgs)
                    Case "P2K05" : MenuCmdFormatP2K05_Click(FormMainPtr, New System.EventArgs)
                    Case Else
                        MenuCmdFormatP2K_Click(FormMainPtr, New System.EventArgs)
                        SaveSetting("GPST", "Settings", "CmdFormat", Trim("P2K"))
                End Select

            End If


        Catch ex As System.Exception
            ' An empty module name is passed; the exception object is what ErrorHandler receives
            ' to report.
            Dim strModule As String
            strModule = ""
            ErrorHandler(ex, strModule, Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Produces a fixed 20x20 thumbnail, so images that are not square are stretched. The Finally
    ''' disposes the input even if GetThumbnailImage throws, leaving the caller owning only the
    ''' returned image. dummyCallBack is passed as the abort callback that GetThumbnailImage
    ''' requires.
    ''' </summary>
    Private Function ShrinkImage(ByVal Full As Image) As Image
        Try
            Return Full.GetThumbnailImage(20, 20, dummyCallBack, System.IntPtr.Zero)
        Finally
            Full.Dispose()
        End Try
    End Function

    ' Override WndProc from Form
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        ' Maps custom device messages to the indicator colour: blue on modem-device arrival, pink
        ' on GNPO or MLINK BLAN connect, yellow on PST BLAN enumeration, red on any removal. The
        ' colour is set first and every message is then passed on to MyBase.WndProc, so normal
        ' form processing is unaffected.
        Try
            If (m.Msg = WM_PST_MDMDEVICE_ARRIVAL) Or (m.Msg = WM_GNPO_MDMDEVICE_ARRIVAL) Or (m.Msg = WM_MLINK_MDMDEVICE_ARRIVAL) Then
                PictureBoxRadioConnection.Image = ImageBlue
            ElseIf (m.Msg = WM_GNPO_BLAN_DEVICE_CONNECT) Or (m.Msg = WM_MLINK_BLAN_DEVICE_CONNECT) Then
                PictureBoxRadioConnection.Image = ImagePink
            ElseIf (m.Msg = WM_PST_BLAN_DEVICE_ENUMERATION) Then
                PictureBoxRadioConnection.Image = ImageYellow

            ElseIf (m.Msg = WM_PST_DEVICE_ARRIVAL) Or (m.Msg = WM_GNPO_DEVICE_ARRIVAL) Or (m.Msg = WM_MLINK_DEVICE_ARRIVAL) Then
                ' A device-arrival colour depends on the current CommMode. For example, with
                ' CommMode = PSTTCPIPUSB a WM_PST_DEVICE_ARRIVAL shows pink, while with PSTUSB the
                ' same message shows green. Modes not listed leave the image unchanged.
                If ((CommMode = CommModeType.PSTUSB) Or (CommMode = CommModeType.GNPOUSB) Or (CommMode = CommModeType.MLINKUSB)) Then
                    PictureBoxRadioConnection.Image = ImageGreen
                ElseIf (CommMode = CommModeType.TCPIPUSB) Or (CommMode = CommModeType.MLINKTCPIPUSB) Then
                    PictureBoxRadioConnection.Image = ImageYellow
                ElseIf (CommMode = CommModeType.PSTTCPIPUSB) Then
                    PictureBoxRadioConnection.Image = ImagePink
                End If
            ElseIf (m.Msg = WM_GNPO_DEVICE_REMOVAL) Or (m.Msg = WM_PST_DEVICE_REMOVAL) Or (m.Msg = WM_MLINK_DEVICE_REMOVAL) Then
                PictureBoxRadioConnection.Image = ImageRed
            End If
            MyBase.WndProc(m)


        Catch ex As System.Exception
            Dim strModule As String
            strModule = ""
            ErrorHandler(ex, strModule, Nothing, Nothing)
        End Try
    End Sub

#Region "Menu Handlers"

    ''' <summary>
    ''' Each comm-mode handler follows the same steps: set CommMode, call SetupUSBMode with the mode
    ''' string, check only its own item among the six menu entries, then save that same string.
    ''' Adding a mode means unchecking it in every handler and adding its string to the Select Case
    ''' in FormMain_Load.
    ''' </summary>
    Private Sub MenuGNPOUSB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuGNPOUSB.Click
        Try
            CommMode = CommModeType.GNPOUSB
            SetupUSBMode("USB")

            MenuGNPOUSB.Checked = True
            MenuGNPOBLAN.Checked = False
            MenuPSTUSB.Checked = False
            MenuPSTBLAN.Checked = False
            MenuMLinkBLAN.Checked = False
            MenuMLinkUSB.Checked = False

            SaveSetting("GPST", "Settings", "CommMode", Trim("USB"))

        Catch ex As System.Exception
            Dim strModule As String
            strModule = ""
            ErrorHandler(ex, strModule, Nothing, Nothing)
        End Try
    End Sub

    Private Sub MenuPSTUSB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuPSTUSB.Click
        Try
            CommMode = CommModeType.PSTUSB
            SetupUSBMode("PSTUSB")

            MenuGNPOUSB.Checked = False
            MenuGNPOBLAN.Checked = False
            MenuPSTUSB.Checked = True
            MenuPSTBLAN.Checked = False
            MenuMLinkBLAN.Checked = False
            MenuMLinkUSB.Checked = False

            SaveSetting("GPST", "Settings", "CommMode", Trim("PSTUSB"))

        Catch ex As System.Exception
            Dim strModule As String
            strModule = ""
            ErrorHandler(ex, strModule, Nothing, Nothing)
        End Try
    End Sub

    Private Sub MenuGNPOBLAN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuGNPOBLAN.Click
        Try
            ' The GNPO BLAN menu item maps to the TCPIPUSB mode and string, which is also the name
            ' WndProc tests for the yellow arrival colour.
            CommMode = CommModeType.TCPIPUSB
            SetupUSBMode("TCPIPUSB")

            MenuGNPOUSB.Checked = False
            MenuGNPOBLAN.Checked = True
            MenuPSTUSB.Checked = False
            MenuPSTBLAN.Checked = False
            MenuMLinkBLAN.Checked = False
            MenuMLinkUSB.Checked = False

            SaveSetting("GPST", "Settings", "CommMode", Trim("TCPIPUSB"))

        Catch ex As System.Exception
            Dim strModule As String
            strModule = ""
            ErrorHandler(ex, strModule, Nothing, Nothing)
        End Try
    End Sub

    Private Sub MenuPSTBLAN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuPSTBLAN.Click
        Try
            ' The PST BLAN item maps to PSTTCPIPUSB, the one mode that WndProc shows pink on
            ' device arrival.
            CommMode = CommModeType.PSTTCPIPUSB
            SetupUSBMode("PSTTCPIPUSB")

            MenuGNPOUSB.Checked = False
            MenuGNPOBLAN.Checked = False
            MenuPSTUSB.Checked = False
            MenuPSTBLAN.Checked = True
            MenuMLinkBLAN.Checked = False
            MenuMLinkUSB.Checked = False

            SaveSetting("GPST", "Settings", "CommMode", Trim("PSTTCPIPUSB"))

        Catch ex As System.Exception
            Dim strModule As String
            strModule = ""
            ErrorHandler(ex, strModule, Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Tells the COMMP2K object the new format, mirrors it in CmdFormat, toggles the two format
    ''' check marks and saves it; the AnsGeneral reply is stored but not checked before the menu
    ''' changes.
    ''' </summary>
    Private Sub MenuCmdFormatP2K_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuCmdFormatP2K.Click
        Try
            AnsGeneral = CommP2KPtr.SetCommandFormat("P2K")
            CmdFormat = "P2K"
            MenuCmdFormatP2K.Checked = True
            MenuCmdFormatP2K05.Checked = False

            SaveSetting("GPST", "Settings", "CmdFormat", Trim("P2K"))

        Catch ex As System.Exception
            Dim strModule As String
            strModule = ""
            ErrorHandler(ex, strModule, Nothing, Nothing)
        End Try
    End Sub

    Private Sub MenuCmdFormatP2K05_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuCmdFormatP2K05.Click
        Try
            AnsGeneral = CommP2KPtr.SetCommandFormat("P2K05")
            CmdFormat = "P2K05"
            MenuCmdFormatP2K.Checked = False
            MenuCmdFormatP2K05.Checked = True

            SaveSetting("GPST", "Settings", "CmdFormat", Trim("P2K05"))

        Catch ex As System.Exception
            Dim strModule As String
            strModule = ""
            ErrorHandler(ex, strModule, Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The MLINK BLAN item maps to MLINKTCPIPUSB, which WndProc groups with TCPIPUSB for the yellow
    ''' arrival colour.
    ''' </summary>
    Private Sub MenuMLinkBLAN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuMLinkBLAN.Click
        Try
            CommMode = CommModeType.MLINKTCPIPUSB
            SetupUSBMode("MLINKTCPIPUSB")

            MenuGNPOUSB.Checked = False
            MenuGNPOBLAN.Checked = False
            MenuPSTUSB.Checked = False
            MenuPSTBLAN.Checked = False
            MenuMLinkBLAN.Checked = True
            MenuMLinkUSB.Checked = False

            SaveSetting("GPST", "Settings", "CommMode", Trim("MLINKTCPIPUSB"))

        Catch ex As System.Exception
            Dim strModule As String
            strModule = ""
            ErrorHandler(ex, strModule, Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' MLINKUSB is one of the three USB modes that WndProc shows green on device arrival.
    ''' </summary>
    Private Sub MenuMLinkUSB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuMLinkUSB.Click
        Try
            CommMode = CommModeType.MLINKUSB
            SetupUSBMode("MLINKUSB")

            MenuGNPOUSB.Checked = False
            MenuGNPOBLAN.Checked = False
            MenuPSTUSB.Checked = False
            MenuPSTBLAN.Checked = False
            MenuMLinkBLAN.Checked = False
            MenuMLinkUSB.Checked = True

            SaveSetting("GPST", "Settings", "CommMode", Trim("MLINKUSB"))

        Catch ex As System.Exception
            Dim strModule As String
            strModule = ""
            ErrorHandler(ex, strModule, Nothing, Nothing)
        End Try
    End Sub

#End Region

#Region "GPS"
    ''' <summary>
    ''' All three power buttons are reset first, so only the last one pressed shows a result. A
    ''' reply of "00" turns it green and "01" turns it red. Any other reply, including an empty
    ''' HexOut, leaves it in the original colour.
    ''' </summary>
    Private Sub cmdGPSNormalPowerControl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGPSNormalPowerControl.Click
        cmdGPSNormalPowerControl.BackColor = ButtonColorOrig
        cmdGPSExternalPowerControl.BackColor = ButtonColorOrig
        cmdGPSBatteryPowerControl.BackColor = ButtonColorOrig

        CommP2K("GPS", AnsP2K, "0000", HexOut, True)

        If HexOut = "00" Then
            cmdGPSNormalPowerControl.BackColor = ButtonColorGreen
        End If

        If HexOut = "01" Then
            cmdGPSNormalPowerControl.BackColor = ButtonColorRed
        End If

    End Sub


    ''' <summary>
    ''' Same pattern as normal power; the data sent differs only in its last byte, "0001".
    ''' </summary>
    Private Sub cmdGPSExternalPowerControl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGPSExternalPowerControl.Click
        cmdGPSNormalPowerControl.BackColor = ButtonColorOrig
        cmdGPSExternalPowerControl.BackColor = ButtonColorOrig
        cmdGPSBatteryPowerControl.BackColor = ButtonColorOrig

        CommP2K("GPS", AnsP2K, "0001", HexOut, True)

        If HexOut = "00" Then
            cmdGPSExternalPowerControl.BackColor = ButtonColorGreen
        End If

        If HexOut = "01" Then
            cmdGPSExternalPowerControl.BackColor = ButtonColorRed
        End If
    End Sub

    ''' <summary>
    ''' Same pattern again, with data "0002".
    ''' </summary>
    Private Sub cmdGPSBatteryPowerControl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGPSBatteryPowerControl.Click
        cmdGPSNormalPowerControl.BackColor = ButtonColorOrig
        cmdGPSExternalPowerControl.BackColor = ButtonColorOrig
        cmdGPSBatteryPowerControl.BackColor = ButtonColorOrig

        CommP2K("GPS", AnsP2K, "0002", HexOut, True)

        If HexOut = "00" Then
            cmdGPSBatteryPowerControl.BackColor = ButtonColorGreen
        End If

        If HexOut = "01" Then
            cmdGPSBatteryPowerControl.BackColor = ButtonColorRed
        End If

    End Sub

    ''' <summary>
    ''' Enter and Exit reset each other's colour, so at most one of the pair shows a result. Enter
    ''' sends the single byte "05".
    ''' </summary>
    Private Sub cmdGPSTestModeEnter_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGPSTestModeEnter.Click
        cmdGPSTestModeEnter.BackColor = ButtonColorOrig
        cmdGPSTestModeExit.BackColor = ButtonColorOrig

        CommP2K("GPS", AnsP2K, "05", HexOut, True)

        If HexOut = "00" Then
            cmdGPSTestModeEnter.BackColor = ButtonColorGreen
        End If

        If HexOut = "01" Then
            cmdGPSTestModeEnter.BackColor = ButtonColorRed
        End If

    End Sub

    ''' <summary>
    ''' Exit sends "06" and reads the reply the same way as Enter.
    ''' </summary>
    Private Sub cmdGPSTestModeExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGPSTestModeExit.Click
        cmdGPSTestModeEnter.BackColor = ButtonColorOrig
        cmdGPSTestModeExit.BackColor = ButtonColorOrig

        CommP2K("GPS", AnsP2K, "06", HexOut, True)

        If HexOut = "00" Then
            cmdGPSTestModeExit.BackColor = ButtonColorGreen
        End If

        If HexOut = "01" Then
            cmdGPSTestModeExit.BackColor = ButtonColorRed
        End If
    End Sub

    ''' <summary>
    ''' Both buttons in the logging pair are reset before validation, so an input error leaves both
    ''' in the original colour and sends nothing.
    ''' </summary>
    Private Sub cmdGPSLoggingModeSEEM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGPSLoggingModeSEEM.Click
        Dim HexUpdateRate As String
        Dim HexUpdates As String
        cmdGPSLoggingModeSEEM.BackColor = ButtonColorOrig
        cmdGPSLoggingModeMMC.BackColor = ButtonColorOrig
        ' OrElse keeps CDbl from running on non-numeric text; numeric text outside 0 to 30 is
        ' rejected with a message and an early exit.
        If (Not IsNumeric(txtGPSLoggingModeUpdateRate.Text)) OrElse ((CDbl(txtGPSLoggingModeUpdateRate.Text) < 0) Or (CDbl(txtGPSLoggingModeUpdateRate.Text) > 30)) Then
            IntResponse = CInt(MsgBox("Incorrect Update Rate.", MsgBoxStyle.Critical, "Error"))
            Exit Sub
        End If
        ' The rate is formatted with width 1 and the update count with width 2; the limits fit
        ' this, since 30 fits in one byte but 600 (hex 258) needs two.
        HexUpdateRate = Dec2Hex(Val(txtGPSLoggingModeUpdateRate.Text), 1)

        ' The update count must be from 1 to 600; zero is rejected here, while a rate of zero is
        ' accepted above.
        If (Not IsNumeric(txtGPSLoggingModeNumberUpdates.Text)) OrElse ((CDbl(txtGPSLoggingModeNumberUpdates.Text) < 1) Or (CDbl(txtGPSLoggingModeNumberUpdates.Text) > 600)) Then
            IntResponse = CInt(MsgBox("Incorrect Number of Updates", MsgBoxStyle.Critical, "Error"))
            Exit Sub
        End If
        HexUpdates = Dec2Hex(Val(txtGPSLoggingModeNumberUpdates.Text), 2)
        ' The command data is "0200" followed by the rate and then the count. For example, rate 5
        ' and 300 updates append the hex of 5 and of 300 (12C) at the widths given above. HexIn is
        ' form-level state, so it is built immediately before the call that uses it.
        HexIn = "0200" & HexUpdateRate & HexUpdates

        CommP2K("GPS", AnsP2K, HexIn, HexOut, True)

        ' The reply is read the same way as for the other GPS buttons: "00" is green, "01" is red,
        ' and anything else leaves the colour unchanged.
        If HexOut = "00" Then
            cmdGPSLoggingModeSEEM.BackColor = ButtonColorGreen
        End If

        If HexOut = "01" Then
            cmdGPSLoggingModeSEEM.BackColor = ButtonColorRed
        End If

    End Sub

#End Region

End Class
