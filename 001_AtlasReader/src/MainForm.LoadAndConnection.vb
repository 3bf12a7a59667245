''' <summary>
''' Builds a profile-specific chipset display and places its tab control on the form. On load it
''' sets the window title, loads five colored status images shrunk to icon size, and either hides
''' the radio indicator (RADIOCOMM) or shows it red and resets the USB link with a profile-chosen
''' mode and command format. WndProc maps device window messages to an indicator image and the
''' shared PhoneIsConnected flag, using the CommMode set at load to pick the arrival color. On close
''' the active profile's Destroy is called.
''' </summary>
Friend Class MainForm

    Private _ChipsetDisplay As ChipsetDisplay
    Private _Chipset As Chipset

    Friend Sub New(ByVal MyChipset As Chipset)
        MyBase.New()

        'Initialize form components.
        InitializeComponent()

        ' Layout stays suspended while the tab control is added; ResumeLayout(False) at the end
        ' does not force an immediate layout pass.
        Me.SuspendLayout()

        _Chipset = MyChipset

        ' The profile flags are tested in the order ATLAS, AUL, PCAP2, and the first true flag
        ' picks the display.
        If Profile._ATLAS Then
            _ChipsetDisplay = New AtlasDisplay(_Chipset)
        ElseIf Profile._AUL Then
            _ChipsetDisplay = New AulDisplay(_Chipset)
        ElseIf Profile._PCAP2 Then
            _ChipsetDisplay = New Pcap2Display(_Chipset)
        End If
        _ChipsetDisplay.Dispose()
        Me.Controls.Add(_ChipsetDisplay.TabControl)

        Me.ResumeLayout(False)

    End Sub

    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If Profile._ATLAS Then
            MainFormPtr.Text = "ATLAS Reader v" & Version
        ElseIf Profile._AUL Then
            MainFormPtr.Text = "AUL Reader v" & Version
        ElseIf Profile._PCAP2 Then
            MainFormPtr.Text = "PCAP2 Reader v" & Version
        End If

        'Load Bitmaps into Global Variables
        ImageRed = Image.FromFile(IO.Path.Combine(AppPath, "Red.gif"))
        ImageBlue = Image.FromFile(IO.Path.Combine(AppPath, "Blue.gif"))
        ImageGreen = Image.FromFile(IO.Path.Combine(AppPath, "Green.gif"))
        ImagePink = Image.FromFile(IO.Path.Combine(AppPath, "Pink.gif"))
        ImageYellow = Image.FromFile(IO.Path.Combine(AppPath, "Yellow.gif"))
        ' ShrinkImage disposes the image passed to it, so each global is reassigned to the
        ' thumbnail it returns.
        ImageBlue = ShrinkImage(ImageBlue)
        ImageRed = ShrinkImage(ImageRed)
        ImageGreen = ShrinkImage(ImageGreen)
        ImagePink = ShrinkImage(ImagePink)
        ImageYellow = ShrinkImage(ImageYellow)

        ' Under RADIOCOMM the phone is treated as connected with no indicator; otherwise it starts
        ' disconnected (red) until device messages arrive.
        If RunAs = "RADIOCOMM" Then
            lblRadioConnection.Visible = False
            PictureBoxRadioConnection.Visible = False
            PhoneIsConnected = True
        Else
            lblRadioConnection.Visible = True
            PictureBoxRadioConnection.Visible = True
            PictureBoxRadioConnection.Image = ImageRed
            PhoneIsConnected = False

            CommP2KPtr.CloseComPort()
            CommP2KPtr.USB_Shutdown()

            ' P2K05 is checked before P2K. The CommMode set here picks the arrival color in
            ' WndProc, e.g. GNPOUSB gives green and TCPIPUSB gives yellow.
            If Profile._P2K05 Then
                CommP2KPtr.SetCommMode("TCPIPUSB")
                CommP2KPtr.SetCommandFormat("P2K05")
                CommMode = CommModeType.TCPIPUSB
            ElseIf Profile._P2K Then
                CommP2KPtr.SetCommMode("USB")
                CommP2KPtr.SetCommandFormat("P2K")
                CommMode = CommModeType.GNPOUSB
            End If

        End If

    End Sub

    Private Function ShrinkImage(ByVal Full As Image) As Image
        Try
            ' The Finally block disposes the source image whether or not the thumbnail call
            ' throws.
            Return Full.GetThumbnailImage(20, 20, dummyCallBack, IntPtr.Zero)
        Finally
            Full.Dispose()
        End Try
    End Function

    Private Sub FormMain_Close(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' The same profile order as the constructor selects which Destroy runs.
        If Profile._ATLAS Then
            Call ATLAS.Destroy()
        ElseIf Profile._AUL Then
            Call AUL.Destroy()
        ElseIf Profile._PCAP2 Then
            Call PCAP2.Destroy()
        End If
    End Sub

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)

        ' Modem-device arrival shows blue but leaves the phone disconnected, while BLAN connect
        ' (pink) and enumeration (yellow) mark it connected.
        If (m.Msg = WM_PST_MDMDEVICE_ARRIVAL Or m.Msg = WM_GNPO_MDMDEVICE_ARRIVAL Or m.Msg = WM_MLINK_MDMDEVICE_ARRIVAL) Then
            PictureBoxRadioConnection.Image = ImageBlue
            PhoneIsConnected = False
        ElseIf (m.Msg = WM_GNPO_BLAN_DEVICE_CONNECT Or m.Msg = WM_MLINK_BLAN_DEVICE_CONNECT) Then
            PictureBoxRadioConnection.Image = ImagePink
            PhoneIsConnected = True
        ElseIf (m.Msg = WM_PST_BLAN_DEVICE_ENUMERATION) Then
            PictureBoxRadioConnection.Image = ImageYellow
            PhoneIsConnected = True
        ElseIf (m.Msg = WM_PST_DEVICE_ARRIVAL Or m.Msg = WM_GNPO_DEVICE_ARRIVAL Or m.Msg = WM_MLINK_DEVICE_ARRIVAL) Then
            ' If CommMode matches none of these, the image is left unchanged but the phone is
            ' still marked connected.
            If (CommMode = CommModeType.PSTUSB Or CommMode = CommModeType.GNPOUSB Or CommMode = CommModeType.MLINKUSB) Then
                PictureBoxRadioConnection.Image = ImageGreen
            ElseIf (CommMode = CommModeType.TCPIPUSB Or CommMode = CommModeType.MLINKTCPIPUSB) Then
                PictureBoxRadioConnection.Image = ImageYellow
            ElseIf (CommMode = CommModeType.PSTTCPIPUSB) Then
                PictureBoxRadioConnection.Image = ImagePink
            End If
            PhoneIsConnected = True
        ElseIf (m.Msg = WM_GNPO_DEVICE_REMOVAL Or m.Msg = WM_PST_DEVICE_REMOVAL Or m.Msg = WM_MLINK_DEVICE_REMOVAL) Then
            PictureBoxRadioConnection.Image = ImageRed
            PhoneIsConnected = False
        End If

        ' Every message, recognized or not, is passed to the base WndProc so normal form handling
        ' continues.
        MyBase.WndProc(m)

    End Sub

End Class
