Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Try

            'get the version info
            WLANTVersion = StripVersion()

            'Change the title of the the form text
            FormMainPtr.Text = "WLAN Tester v" & WLANTVersion

            'Change the start location of the form
            FormMainPtr.StartPosition = FormStartPosition.CenterScreen
            If Type.GetType("Mono.Runtime") IsNot Nothing Then FitButtonCaptions(FormMainPtr)

            'Get the pointer to the CommP2K objects
            CommP2KPtr = _
                Engine.GetObjectReference("COMMP2K", _
                                          Found)

            'Check for error in finding
            If Found = 0 Then

                ' Found = 0 means the COMMP2K reference was not found. The form closes and Load
                ' exits before any image is loaded or any setting is applied.
                IntResponse = MsgBox("Could not find COMMP2K pointer.  Check settings " & _
                                     "and retry.  Cannot continue.", _
                                     MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, _
                                         "Error")

                'close the form
                FormMainPtr.Close()
                Exit Sub
            End If


            'Load images
            ImageRed = Image.FromFile(IO.Path.Combine(WLANTAppPath, "Red.gif"))
            ImageBlue = Image.FromFile(IO.Path.Combine(WLANTAppPath, "Blue.gif"))
            ImageGreen = Image.FromFile(IO.Path.Combine(WLANTAppPath, "Green.gif"))
            ImagePink = Image.FromFile(IO.Path.Combine(WLANTAppPath, "Pink.gif"))
            ImageYellow = Image.FromFile(IO.Path.Combine(WLANTAppPath, "Yellow.gif"))

            'resize them to thumbnails
            ImageBlue = ShrinkImage(ImageBlue)
            ' Each loaded image is replaced by its 20 x 20 thumbnail, and only the thumbnails are
            ' kept.
            ImageRed = ShrinkImage(ImageRed)
            ImageGreen = ShrinkImage(ImageGreen)
            ImagePink = ShrinkImage(ImagePink)
            ImageYellow = ShrinkImage(ImageYellow)

            'on startup, set image to red
            PictureBoxRadioConnection.Image = ImageRed

            ' Under RadioComm the settings menu is hidden, so the comm mode cannot be changed
            ' here. The command format is read from CommP2KPtr instead of the saved settings.
            If RunAs = "RADIOCOMM" Then

                'hide the menus
                Me.MenuSettings.Visible = False
                ' The status box and connection picture are hidden in this mode, but WndProc still
                ' updates the picture.
                Me.txtStatus.Visible = False
                Me.lblRadioConnection.Visible = False
                Me.PictureBoxRadioConnection.Visible = False

                'get the command format
                CmdFormat = CommP2KPtr.Command_Format()

                'set the command timeout
                AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)


            Else
                'show the menus
                Me.MenuSettings.Visible = True
                ' SetCmdTimeout runs before the comm mode is restored, in both branches.
                Me.txtStatus.Visible = True
                Me.lblRadioConnection.Visible = True
                Me.PictureBoxRadioConnection.Visible = True

                'set the command timeout
                AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)

                'Load the previous settings
                Dim LoadCommMode As String = _
                   GetSetting("GPST", _
                              "Settings", _
                              "CommMode", _
                              "")

                'Load the previous settings
                Dim LoadCommandFormat As String = _
                   GetSetting("GPST", _
                              "Settings", _
                              "CmdFormat", _
                              "")

                ' These cases must match the strings the menu handlers save. The LAN menus save
                ' "TCPIPUSB", "PSTTCPIPUSB" and "MLINKTCPIPUSB", not names containing BLAN.
                ' Renaming a saved string sends existing settings to Case Else, which resets the
                ' mode to USB.
                Select Case LoadCommMode

                    Case "USB"
                        ' Calling the handler directly repeats a user click. It sets CommMode,
                        ' runs SetupUSBMode, sets the check marks and saves the same value again.
                        Me.MenuGNPOUSB_Click(FormMainPtr, New System.EventArgs)

                    Case "TCPIPUSB"
                        Me.MenuGNPOBLAN_Click(FormMainPtr, New System.EventArgs)

                    Case "PSTUSB"
                        Me.MenuPSTUSB_Click(FormMainPtr, New System.EventArgs)

                    Case "PSTTCPIPUSB"
                        Me.MenuPSTBLAN_Click(FormMainPtr, New System.EventArgs)

                    Case "MLINKUSB"
                        Me.MenuMLinkUSB_Click(FormMainPtr, New System.EventArgs)

                    Case "MLINKTCPIPUSB"
                        Me.MenuMLinkBLAN_Click(FormMainPtr, New System.EventArgs)

                    ' An empty value (nothing saved yet) or an unknown one falls back to GNPO USB.
                    ' The handler already saves "USB", so the SaveSetting below writes the same
                    ' value a second time.
                    Case Else

                        'setup usb mode and get registration message
                        Me.MenuGNPOUSB_Click(FormMainPtr, New System.EventArgs)

                        'save value of comm mode
                        SaveSetting("GPST", "Settings", "CommMode", Trim("USB"))

                End Select


                'setup the command format
                Select Case LoadCommandFormat

                    Case "P2K"
                        Me.MenuCmdFormatP2K_Click(FormMainPtr, New System.EventArgs)

                    Case "P2K05"
                        Me.MenuCmdFormatP2K05_Click(FormMainPtr, New System.EventArgs)

                    ' An empty or unknown format falls back to P2K and is saved the same way.
                    Case Else

                        ' Load CommandFormat
                        Me.MenuCmdFormatP2K_Click(FormMainPtr, New System.EventArgs)

                        'save value of command format
                        SaveSetting("GPST", "Settings", "CmdFormat", Trim("P2K"))

                End Select


            End If


        Catch ex As Exception
            ' Any failure, such as a missing image file, skips every later step of Load, so the
            ' saved comm mode and command format are not restored.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Function ShrinkImage(ByVal Full As Image) As Image
        Try
            Return Full.GetThumbnailImage(20, 20, dummyCallBack, IntPtr.Zero)
        Finally
            Full.Dispose()
        End Try
    End Function

    'detect any device attached or removed
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)

        Try

            ' Red means no device or a removal, and blue means a modem device arrival. Pink and
            ' yellow mark the LAN connect and enumeration messages. Green is set only on device
            ' arrival in a USB mode.
            If m.Msg = WM_PST_MDMDEVICE_ARRIVAL Or _
               m.Msg = WM_GNPO_MDMDEVICE_ARRIVAL Or _
               m.Msg = WM_MLINK_MDMDEVICE_ARRIVAL Then

                'set image to blue
                PictureBoxRadioConnection.Image = ImageBlue

            ElseIf m.Msg = WM_GNPO_BLAN_DEVICE_CONNECT Or _
                   m.Msg = WM_MLINK_BLAN_DEVICE_CONNECT Then

                'set image to pink
                PictureBoxRadioConnection.Image = ImagePink

            ElseIf m.Msg = WM_PST_BLAN_DEVICE_ENUMERATION Then

                'set image to yellow
                PictureBoxRadioConnection.Image = ImageYellow

            ElseIf m.Msg = WM_PST_DEVICE_ARRIVAL Or _
                   m.Msg = WM_GNPO_DEVICE_ARRIVAL Or _
                   m.Msg = WM_MLINK_DEVICE_ARRIVAL Then

                ' On device arrival the colour depends on the current CommMode. A mode not listed
                ' here leaves the image unchanged.
                If CommMode = CommModeType.PSTUSB Or _
                   CommMode = CommModeType.GNPOUSB Or _
                   CommMode = CommModeType.MLINKUSB Then

                    'set image to green
                    PictureBoxRadioConnection.Image = ImageGreen

                ElseIf CommMode = CommModeType.TCPIPUSB Or _
                       CommMode = CommModeType.MLINKTCPIPUSB Then

                    'set image to yellow
                    PictureBoxRadioConnection.Image = ImageYellow

                ElseIf CommMode = CommModeType.PSTTCPIPUSB Then

                    'set image to pink
                    PictureBoxRadioConnection.Image = ImagePink

                End If


            ElseIf m.Msg = WM_GNPO_DEVICE_REMOVAL Or _
                    m.Msg = WM_PST_DEVICE_REMOVAL Or _
                    m.Msg = WM_MLINK_DEVICE_REMOVAL Then

                'set image to red
                PictureBoxRadioConnection.Image = ImageRed

            End If

            ' Every message, handled or not, has to reach the base WndProc, or the form stops
            ' processing normal window messages. An exception in the image updates above jumps to
            ' the Catch and skips this call for that message.
            MyBase.WndProc(m)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub


#Region "Settings Menu"

#Region "CommMode Click"

    Private Sub MenuGNPOUSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuGNPOUSB.Click

        Try

            'Change the comm mode to GNPO
            CommMode = CommModeType.GNPOUSB

            'setup the mode
            SetupUSBMode("USB")

            'do the checks
            MenuGNPOUSB.Checked = True
            ' Only one comm mode menu is checked at a time. A new mode menu needs an unchecked
            ' line in every other handler.
            MenuGNPOBLAN.Checked = False
            MenuPSTUSB.Checked = False
            MenuPSTBLAN.Checked = False
            MenuMLinkBLAN.Checked = False
            MenuMLinkUSB.Checked = False

            'save the setting
            SaveSetting("GPST", _
                       "Settings", _
                       "CommMode", _
                       Trim("USB"))


        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub MenuPSTUSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuPSTUSB.Click

        Try

            'Change the comm mode to PST
            CommMode = CommModeType.PSTUSB

            'setup the mode
            SetupUSBMode("PSTUSB")

            'do the checks
            MenuGNPOUSB.Checked = False
            MenuGNPOBLAN.Checked = False
            MenuPSTUSB.Checked = True
            MenuPSTBLAN.Checked = False
            MenuMLinkBLAN.Checked = False
            MenuMLinkUSB.Checked = False

            'save the setting
            SaveSetting("GPST", _
                       "Settings", _
                       "CommMode", _
                       Trim("PSTUSB"))


        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' This menu sets CommModeType.TCPIPUSB and saves "TCPIPUSB". Load maps that string back to
    ''' this handler.
    ''' </summary>
    Private Sub MenuGNPOBLAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuGNPOBLAN.Click

        Try

            'Change the comm mode to GNPO
            CommMode = CommModeType.TCPIPUSB

            'setup the mode
            SetupUSBMode("TCPIPUSB")

            'do the checks
            MenuGNPOUSB.Checked = False
            MenuGNPOBLAN.Checked = True
            MenuPSTUSB.Checked = False
            MenuPSTBLAN.Checked = False
            MenuMLinkBLAN.Checked = False
            MenuMLinkUSB.Checked = False

            'save the setting
            SaveSetting("GPST", _
                       "Settings", _
                       "CommMode", _
                       Trim("TCPIPUSB"))


        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    Private Sub MenuPSTBLAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuPSTBLAN.Click
        Try

            'Change the comm mode to PST
            CommMode = CommModeType.PSTTCPIPUSB

            'setup the mode
            SetupUSBMode("PSTTCPIPUSB")

            'do the checks
            MenuGNPOUSB.Checked = False
            MenuGNPOBLAN.Checked = False
            MenuPSTUSB.Checked = False
            MenuPSTBLAN.Checked = True
            MenuMLinkBLAN.Checked = False
            MenuMLinkUSB.Checked = False

            'save the setting
            SaveSetting("GPST", _
                       "Settings", _
                       "CommMode", _
                       Trim("PSTTCPIPUSB"))

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

#End Region

#Region "CommandFormat Click"

    ''' <summary>
    ''' The "P2K" string is passed to COMMP2K, kept in CmdFormat and saved. It must match the "P2K"
    ''' case in Load.
    ''' </summary>
    Private Sub MenuCmdFormatP2K_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCmdFormatP2K.Click

        Try

            'setup the command format
            AnsGeneral = CommP2KPtr.SetCommandFormat("P2K")

            'change the format
            CmdFormat = "P2K"

            'set the checks
            MenuCmdFormatP2K.Checked = True
            MenuCmdFormatP2K05.Checked = False

            'save the setting
            SaveSetting("GPST", _
                       "Settings", _
                       "CmdFormat", _
                       Trim("P2K"))

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' The "P2K05" string must match the "P2K05" case in Load.
    ''' </summary>
    Private Sub MenuCmdFormatP2K05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCmdFormatP2K05.Click

        Try

            'setup the command format
            AnsGeneral = CommP2KPtr.SetCommandFormat("P2K05")

            'change the format
            CmdFormat = "P2K05"

            'set the checks
            MenuCmdFormatP2K.Checked = False
            MenuCmdFormatP2K05.Checked = True

            'save the setting
            SaveSetting("GPST", _
                       "Settings", _
                       "CmdFormat", _
                       Trim("P2K05"))
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

#End Region

#Region "M-Link"

    Private Sub MenuMLinkBLAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuMLinkBLAN.Click
        Try

            'Change the comm mode to M-Link
            CommMode = CommModeType.MLINKTCPIPUSB

            'setup the mode
            SetupUSBMode("MLINKTCPIPUSB")

            'do the checks
            MenuGNPOUSB.Checked = False
            MenuGNPOBLAN.Checked = False
            MenuPSTUSB.Checked = False
            MenuPSTBLAN.Checked = False
            MenuMLinkBLAN.Checked = True
            MenuMLinkUSB.Checked = False

            'save the setting
            SaveSetting("GPST", _
                       "Settings", _
                       "CommMode", _
                       Trim("MLINKTCPIPUSB"))

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub MenuMLinkUSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuMLinkUSB.Click
        Try

            'Change the comm mode to M-Link
            CommMode = CommModeType.MLINKUSB

            'setup the mode
            SetupUSBMode("MLINKUSB")

            'do the checks
            MenuGNPOUSB.Checked = False
            MenuGNPOBLAN.Checked = False
            MenuPSTUSB.Checked = False
            MenuPSTBLAN.Checked = False
            MenuMLinkBLAN.Checked = False
            MenuMLinkUSB.Checked = True

            'save the setting
            SaveSetting("GPST", _
                       "Settings", _
                       "CommMode", _
                       Trim("MLINKUSB"))

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

#End Region

#End Region

#Region "FW Download"

    ''' <summary>
    ''' Runs the WLAN firmware download test and colours this button green for pass or red for fail.
    ''' StoreCmdTimeout is taken before the Try so the Catch can restore CmdTimeout.
    ''' </summary>
    Private Sub ButtonFWDLTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFWDLTest.Click

        'store the original cmd timeout value
        Dim StoreCmdTimeout As Single = CmdTimeout


        ' All four download buttons are reset first, so only this run's result shows a colour. The
        ' WLAN path below is chosen by LastSubMA in the RadioComm settings, not the GPST key used
        ' elsewhere.
        Try

            'all back colors back to orig
            ButtonFWDLTest.BackColor = ButtonColorOrig
            ButtonFWDLNormal.BackColor = ButtonColorOrig
            ButtonFWDLTestFile.BackColor = ButtonColorOrig
            ButtonFWDLNormalFile.BackColor = ButtonColorOrig

            'check last submenu
            'If the sub menu is WLAN
            If Val(GetSetting("RadioComm", "Settings", "LastSubMA")) = 17 Then

                'change the request accordingly
                CommP2K("WLAN", AnsP2K, "00010000", HexOut, True)

                'check the answer
                If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
                    ' In the WLAN submenu path, a pass needs both AnsP2K = 6 and a HexOut of
                    ' exactly "00".
                    If HexOut = "00" Then
                        'set the background color to GREEN
                        ButtonFWDLTest.BackColor = ButtonColorGreen
                    Else
                        'set the background color to RED
                        ButtonFWDLTest.BackColor = ButtonColorRed
                    End If
                Else
                    'set the background color to RED
                    ButtonFWDLTest.BackColor = ButtonColorRed
                End If

            Else

                ' Polling mode sets Poll_After_Command and a 15-second CmdTimeout for this run
                ' only. Both are put back after the result is shown.
                If CheckBoxFWDownloadPoll.Checked Then
                    Poll_After_Command = 1
                    CmdTimeout = 15  ' 15 seconds
                    'setup the message
                    CommP2K("WLAN", AnsP2K, "00010000", HexOut, True)

                    'check if the message came back
                    If PollingHexData = "" Then

                        Dim strPoll As String = ""

                        ' Polling runs only if the command left PollingHexData empty. It tries at
                        ' most 8 times (Retries 1 to 8) and stops at the first non-empty reply.
                        Dim Retries As Integer = 1

                        Do

                            'check if there is a response 
                            AnsGeneral = CommP2KPtr.Port_Polling(strPoll)

                            ' Every attempt is logged, including empty ones.
                            PrintStatus("Polling Data: " & strPoll & vbNewLine, 1)
                            PrintStatus("Polling completed..." & vbNewLine, 1)

                            'get the hexdata (the last response)
                            PollingHexData = strPoll

                            'break if we got the answer
                            If PollingHexData <> "" Then

                                'got the hexdata, stop polling
                                Exit Do
                            End If
                            'increase retries
                            Retries = Retries + 1

                            'if exceed
                        Loop Until Retries > 8


                    End If


                    'check the answer
                    If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then


                        ' PollingHexData is read as hex text. Mid(PollingHexData, 37, 2) takes
                        ' characters 37 and 38, which is the 19th byte at two characters per byte,
                        ' so a reply shorter than 38 characters cannot be judged and counts as a
                        ' fail. A 38-character reply ending in "00" passes.
                        If Len(PollingHexData) >= 38 Then
                            If Mid(PollingHexData, 37, 2) = "00" Then
                                'set the background color to GREEN
                                ButtonFWDLTest.BackColor = ButtonColorGreen
                            Else
                                'set the background color to RED
                                ButtonFWDLTest.BackColor = ButtonColorRed
                            End If
                        Else

                            'set the background color to RED
                            ButtonFWDLTest.BackColor = ButtonColorRed
                        End If
                    Else

                        'set the background color to RED
                        ButtonFWDLTest.BackColor = ButtonColorRed
                    End If

                    Poll_After_Command = 0
                    'restore the original cmd timeout value
                    CmdTimeout = StoreCmdTimeout
                Else
                    ' Without polling, a pass needs only AnsP2K = 6, and HexOut is not examined.
                    CmdTimeout = 15  ' 15 seconds
                    'setup the message
                    CommP2K("WLAN", AnsP2K, "00010000", HexOut, True)

                    'check the answer
                    If AnsP2K = TCStatusP2K.TCSuccess_NoDataP2K Then
                        'set the background color to GREEN
                        ButtonFWDLTest.BackColor = ButtonColorGreen
                    Else
                        'set the background color to RED
                        ButtonFWDLTest.BackColor = ButtonColorRed
                    End If

                    'restore the original cmd timeout value
                    CmdTimeout = StoreCmdTimeout
                End If
            End If


        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
            ' These are reset here too, so a failed run does not leave the polling flag or the
            ' 15-second timeout in place.
            Poll_After_Command = 0
            'restore the original cmd timeout value
            CmdTimeout = StoreCmdTimeout
        End Try

    End Sub

#End Region

End Class
