''' -----------------------------------------------------------------------------
''' Project	 : Keys
''' Class	 : FormMain
''' 
''' -----------------------------------------------------------------------------
''' <summary>
''' This Class represents the main form for the interface.  It handles 
''' events from the keys pad on the screen.
''' </summary>
''' <remarks>
''' </remarks>
''' -----------------------------------------------------------------------------
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region "Variable declaration area"

#End Region

#Region "Events area"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Event handler for the FormMain Load.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim m As Integer
        Dim strCommMode As String
        Dim strCmdFormat As String
        Try
            'Get the version number
            KSVersion = StripVersion()
            'Set the form title with the version number
            FormMainPtr.Text = "Keys Application v" & KSVersion
            'Always showup for the center of the screen
            FormMainPtr.StartPosition = FormStartPosition.CenterScreen
            'Create COMMP2K object reference
            CommP2KPtr = Engine.GetObjectReference("COMMP2K", Found)
            ' Found of 0 means the object was not returned. The form closes here because every
            ' later step calls CommP2KPtr.
            If Found = 0 Then
                IntResponse = MsgBox("Could not find COMMP2K pointer.  Check settings and retry.  Cannot continue.", _
                    MsgBoxStyle.Critical, "Error")
                FormMainPtr.Close()
                Exit Sub
            End If
            'Create COMMQC object reference
            CommQCPtr = Engine.GetObjectReference("COMMQC", Found)
            ' COMMQC is required as well, so a missing object also ends the load.
            If Found = 0 Then
                IntResponse = MsgBox("Could not find COMMQC pointer.  Check settings and retry.  Cannot continue.", _
                    MsgBoxStyle.Critical, "Error")
                FormMainPtr.Close()
                Exit Sub
            End If
            'Initialize the hot keys array
            For m = 0 To 255
                ' This covers 256 entries, indexes 0 to 255. All of them start as "NotPressed".
                ButtonArray(m) = "NotPressed"
            Next
            ImageRed = Image.FromFile(IO.Path.Combine(KSAppPath, "Red.gif"))
            ImageBlue = Image.FromFile(IO.Path.Combine(KSAppPath, "Blue.gif"))
            ImageGreen = Image.FromFile(IO.Path.Combine(KSAppPath, "Green.gif"))
            ImagePink = Image.FromFile(IO.Path.Combine(KSAppPath, "Pink.gif"))
            ImageYellow = Image.FromFile(IO.Path.Combine(KSAppPath, "Yellow.gif"))
            ' Each image is shrunk to 20 by 20 to fit the indicator box. The full-size image is
            ' replaced by its thumbnail.
            ImageBlue = ShrinkImage(ImageBlue)
            ImageRed = ShrinkImage(ImageRed)
            ImageGreen = ShrinkImage(ImageGreen)
            ImagePink = ShrinkImage(ImagePink)
            ImageYellow = ShrinkImage(ImageYellow)
            ' It starts red, the same image a removal shows, until a device message arrives.
            PictureBoxRadioConnection.Image = ImageRed
            ' In RADIOCOMM mode the settings menu, status box, indicator and key-test options are
            ' hidden. The command format is read from the COMMP2K object rather than from the
            ' registry.
            If RunAs = "RADIOCOMM" Then
                'In this case, we don't want to show the other functions needed by the KS app
                MenuSettings.Visible = False
                txtStatus.Visible = False
                lblRadioConnection.Visible = False
                PictureBoxRadioConnection.Visible = False
                CmdFormat = CommP2KPtr.Command_Format
                AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
                RadioButtonKEYTEST3GSM.Visible = False
                RadioButtonKEYTEST3G.Visible = False
                RadioButtonKEYTESTAllOthers.Visible = False
                RadioButtonKEYS3G.Visible = False
                RadioButtonKEYSAllOthers.Visible = False
                ' This is read from the RadioComm section, not KS. With no saved value Val("")
                ' gives 0.
                MA = Val(GetSetting("RadioComm", "Settings", "LastMA", ""))
                'If MA = CDMA1X then make the radio QC commands available
                Select Case MA
                    ' The QC commands option is shown only when the last MA is CDMA1X.
                    Case MAType.CDMA1X
                        optQCCommands.Visible = True
                    Case Else
                        optQCCommands.Visible = False
                End Select
            Else
                MenuSettings.Visible = True
                txtStatus.Visible = True
                lblRadioConnection.Visible = True
                PictureBoxRadioConnection.Visible = True
                'Set defaults
                'Set Default the comm timeout
                AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
                RadioButtonKEYTEST3GSM.Visible = True
                RadioButtonKEYTEST3G.Visible = True
                RadioButtonKEYTESTAllOthers.Visible = True
                RadioButtonKEYS3G.Visible = True
                RadioButtonKEYSAllOthers.Visible = True
                strCommMode = GetSetting("KS", "Settings", "CommMode", "")
                strCmdFormat = GetSetting("KS", "Settings", "CmdFormat", "")
                ' The stored string chooses a handler, and the handler sets CommMode, the menu
                ' checks and the registry value. The strings must match exactly the ones the
                ' handlers save. "USB" maps to GNPO USB and "TCPIPUSB" maps to GNPO BLAN.
                Select Case strCommMode
                    Case "USB"
                        MenuGNPOUSB_Click(FormMainPtr, New System.EventArgs)
                    Case "TCPIPUSB"
                        MenuGNPOBLAN_Click(FormMainPtr, New System.EventArgs)
                    Case "PSTUSB"
                        MenuPSTUSB_Click(FormMainPtr, New System.EventArgs)
                    Case "PSTTCPIPUSB"
                        MenuPSTBLAN_Click(FormMainPtr, New System.EventArgs)
                        ' mLink
                    Case "MLINKUSB"
                        MenuMLinkUSB_Click(FormMainPtr, New System.EventArgs)
                    Case "MLINKTCPIPUSB"
                        MenuMLinkBLAN_Click(FormMainPtr, New System.EventArgs)
                    ' An empty or unknown value falls back to GNPO USB and writes "USB" back, so
                    ' the next start finds a known value.
                    Case Else
                        MenuGNPOUSB_Click(FormMainPtr, New System.EventArgs)
                        SaveSetting("KS", "Settings", "CommMode", Trim("USB"))
                End Select
                'mLink
                Select Case strCmdFormat
                    Case "P2K"
                        MenuCmdFormatP2K_Click(FormMainPtr, New System.EventArgs)
                    Case "P2K05"
                        MenuCmdFormatP2K05_Click(FormMainPtr, New System.EventArgs)
                    Case Else
                        MenuCmdFormatP2K_Click(FormMainPtr, New System.EventArgs)
                        SaveSetting("KS", "Settings", "CmdFormat", Trim("P2K"))
                End Select
            End If
        Catch ex As System.Exception
            ' Errors go to ErrorHandler and the form stays open with whatever steps had completed.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    'Returns a 20 by 20 thumbnail and disposes the full-size image.
    Private Function ShrinkImage(ByVal img As Image) As Image
        Using img
            Return img.GetThumbnailImage(20, 20, dummyCallBack, New IntPtr)
        End Using
    End Function
#End Region

#Region "WndProc area"

    'The WndProc is where Windows communicates with the Form.  
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        ' This handler runs for every window message, so an exception is caught here and does not
        ' leave WndProc.
        Try
            ' Each device message only swaps the indicator image. Blue means a modem arrived over
            ' USB, pink a modem with TCPIP commands, yellow a TCPIP phone enumeration, red a
            ' removal. Messages not listed leave the image as it is.
            If m.Msg = WM_PST_MDMDEVICE_ARRIVAL Or m.Msg = WM_GNPO_MDMDEVICE_ARRIVAL Or m.Msg = WM_MLINK_MDMDEVICE_ARRIVAL Then
                'This event comes in immediately upon connection of the Pritatro Modem. 
                'Especially useful for PST mode because you get an immediate indication of communication.
                'Even more important when you connect a unlocked GSM phone because they connect in Normal Pritatro Mode
                PictureBoxRadioConnection.Image = ImageBlue
            ElseIf m.Msg = WM_GNPO_BLAN_DEVICE_CONNECT Or m.Msg = WM_MLINK_BLAN_DEVICE_CONNECT Then
                'This event comes in immediately upon connection of a Modem with TCPIP commands.
                PictureBoxRadioConnection.Image = ImagePink
            ElseIf m.Msg = WM_PST_BLAN_DEVICE_ENUMERATION Then
                'This event comes in when a phone is connected relating to TCPIP connections.
                PictureBoxRadioConnection.Image = ImageYellow
            ElseIf m.Msg = WM_PST_DEVICE_ARRIVAL Or m.Msg = WM_GNPO_DEVICE_ARRIVAL Or m.Msg = WM_MLINK_DEVICE_ARRIVAL Then
                'This event signals that an actual device has been connected, meaning the flasher has recognized
                'that the device should be able to found in the COM port list.
                If CommMode = CommModeType.PSTUSB Or CommMode = CommModeType.GNPOUSB Or CommMode = CommModeType.MLINKUSB Then
                    ' On a device arrival the colour depends on CommMode, so CommMode must already
                    ' be set by a menu handler. In a mode not listed in these branches the image
                    ' does not change.
                    PictureBoxRadioConnection.Image = ImageGreen
                ElseIf CommMode = CommModeType.TCPIPUSB Or CommMode = CommModeType.MLINKTCPIPUSB Then
                    ' GNPO and mLink network modes show yellow when the device arrives.
                    PictureBoxRadioConnection.Image = ImageYellow
                ElseIf CommMode = CommModeType.PSTTCPIPUSB Then
                    ' PST network mode shows pink when the device arrives, the colour other modes
                    ' use for a modem connection.
                    PictureBoxRadioConnection.Image = ImagePink
                End If
            ElseIf m.Msg = WM_GNPO_DEVICE_REMOVAL Or m.Msg = WM_PST_DEVICE_REMOVAL Or m.Msg = WM_MLINK_DEVICE_REMOVAL Then
                ' Any removal returns the indicator to red, the same state it starts in at load.
                PictureBoxRadioConnection.Image = ImageRed
            End If
            ' The base form handler runs after the indicator update, so menus, painting and
            ' closing still get their default handling.
            MyBase.WndProc(m)
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

#Region "Menu Events"

    Private Sub MenuGNPOUSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuGNPOUSB.Click
        Try
            'Setup GNPOUSB mode
            CommMode = CommModeType.GNPOUSB
            ' CommMode is set before SetupUSBMode is called. The "USB" string saved below is the
            ' one Load maps back to this handler.
            Call SetupUSBMode("USB")
            'Change the menu options
            MenuGNPOUSB.Checked = True
            ' Each comm-mode handler clears the other five items, so exactly one mode is checked.
            MenuGNPOBLAN.Checked = False
            MenuPSTUSB.Checked = False
            MenuPSTBLAN.Checked = False
            'mLink
            MenuMLinkBLAN.Checked = False
            MenuMLinkUSB.Checked = False
            'mLink
            SaveSetting("KS", "Settings", "CommMode", Trim("USB"))
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub MenuPSTUSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuPSTUSB.Click
        Try
            'Setup PST mode
            CommMode = CommModeType.PSTUSB
            Call SetupUSBMode("PSTUSB")
            'Change the menu options
            MenuGNPOUSB.Checked = False
            MenuGNPOBLAN.Checked = False
            MenuPSTUSB.Checked = True
            MenuPSTBLAN.Checked = False
            'mLink
            MenuMLinkBLAN.Checked = False
            MenuMLinkUSB.Checked = False
            'mLink
            SaveSetting("KS", "Settings", "CommMode", Trim("PSTUSB"))
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub MenuGNPOBLAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuGNPOBLAN.Click
        Try
            ' GNPO BLAN is stored as CommModeType.TCPIPUSB. WndProc shows yellow on device arrival
            ' for this mode.
            CommMode = CommModeType.TCPIPUSB
            Call SetupUSBMode("TCPIPUSB")
            'Change the menu options
            MenuGNPOUSB.Checked = False
            MenuGNPOBLAN.Checked = True
            MenuPSTUSB.Checked = False
            MenuPSTBLAN.Checked = False
            'mLink
            MenuMLinkBLAN.Checked = False
            MenuMLinkUSB.Checked = False
            'mLink
            SaveSetting("KS", "Settings", "CommMode", Trim("TCPIPUSB"))
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub MenuPSTBLAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuPSTBLAN.Click
        Try
            'Setup PST mode
            CommMode = CommModeType.PSTTCPIPUSB
            ' PST BLAN uses PSTTCPIPUSB, the only mode WndProc shows pink on device arrival.
            Call SetupUSBMode("PSTTCPIPUSB")
            'Change the menu options
            MenuGNPOUSB.Checked = False
            MenuGNPOBLAN.Checked = False
            MenuPSTUSB.Checked = False
            MenuPSTBLAN.Checked = True
            'mLink
            MenuMLinkBLAN.Checked = False
            MenuMLinkUSB.Checked = False
            'mLink
            SaveSetting("KS", "Settings", "CommMode", Trim("PSTTCPIPUSB"))
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub MenuCmdFormatP2K_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCmdFormatP2K.Click
        Try
            ' The COMMP2K object is switched first, and then the local CmdFormat and the menu
            ' checks follow.
            AnsGeneral = CommP2KPtr.SetCommandFormat("P2K")
            CmdFormat = "P2K"
            'Change the menu options
            MenuCmdFormatP2K.Checked = True
            ' The two format items exclude each other.
            MenuCmdFormatP2K05.Checked = False
            SaveSetting("KS", "Settings", "CmdFormat", Trim("P2K"))
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub MenuCmdFormatP2K05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCmdFormatP2K05.Click
        Try
            ' "P2K05" is the same string that Load checks for in the CmdFormat setting.
            AnsGeneral = CommP2KPtr.SetCommandFormat("P2K05")
            CmdFormat = "P2K05"
            'Change the menu options
            MenuCmdFormatP2K.Checked = False
            MenuCmdFormatP2K05.Checked = True
            SaveSetting("KS", "Settings", "CmdFormat", Trim("P2K05"))
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub MenuMLinkBLAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuMLinkBLAN.Click
        Try
            'Setup mLink mode
            CommMode = CommModeType.MLINKTCPIPUSB
            ' mLink BLAN shares the yellow arrival colour with GNPO BLAN in WndProc.
            Call SetupUSBMode("MLINKTCPIPUSB")
            'Change the menu options
            MenuGNPOUSB.Checked = False
            MenuGNPOBLAN.Checked = False
            MenuPSTUSB.Checked = False
            MenuPSTBLAN.Checked = False
            MenuMLinkBLAN.Checked = True
            MenuMLinkUSB.Checked = False
            SaveSetting("KS", "Settings", "CommMode", Trim("MLINKTCPIPUSB"))
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub MenuMLinkUSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuMLinkUSB.Click
        Try
            'Setup mLInk mode
            CommMode = CommModeType.MLINKUSB
            ' mLink USB shares the green arrival colour with the other USB modes.
            Call SetupUSBMode("MLINKUSB")
            'Change the menu options 
            MenuGNPOUSB.Checked = False
            MenuGNPOBLAN.Checked = False
            MenuPSTUSB.Checked = False
            MenuPSTBLAN.Checked = False
            MenuMLinkBLAN.Checked = False
            MenuMLinkUSB.Checked = True
            SaveSetting("KS", "Settings", "CommMode", Trim("MLINKUSB"))
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

End Class
