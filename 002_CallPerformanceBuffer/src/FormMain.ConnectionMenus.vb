' Menu handlers on the main form switch the radio connection mode and command format, and a
' window-procedure override turns device notifications into a colored connection indicator. Each
' connection handler sets the shared CommMode, passes the matching mode string to SetupUSBMode,
' sets the six connection menu items so that only its own is checked, and persists the same string
' with SaveSetting under CPB/Settings/CommMode. WndProc reads CommMode, so the image shown on a
' device-arrival message depends on the mode chosen last. Exceptions in every handler go to
' ErrorHandler instead of propagating.
Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Xml.Serialization
Imports System.Windows.Forms


Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region "File Menu Declarations"
#End Region

#Region "File Menu Handlers"

    ''' <summary>
    ''' The BLAN menu item maps to the TCPIPUSB mode; the same literal goes to SetupUSBMode and to
    ''' the saved setting, so the two must be changed together.
    ''' </summary>
    Private Sub MenuGNPOBLAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuGNPOBLAN.Click
        Try
            CommMode = CommModeType.TCPIPUSB
            SetupUSBMode("TCPIPUSB")
            ' All six items are set explicitly so that exactly one stays checked, giving
            ' radio-button behaviour on plain menu items.
            MenuGNPOUSB.Checked = False
            MenuGNPOBLAN.Checked = True
            MenuPSTUSB.Checked = False
            MenuPSTBLAN.Checked = False
            MenuMLinkUSB.Checked = False
            MenuMLinkBLAN.Checked = False
            ' Trim on a literal without spaces returns it unchanged.
            Call SaveSetting("CPB", "Settings", "CommMode", Trim("TCPIPUSB"))
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub MenuCmdFormatP2K_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCmdFormatP2K.Click
        Try
            ' The result of SetCommandFormat is narrowed to Short into AnsGeneral; if it falls
            ' outside -32768..32767, CShort throws OverflowException and control jumps to Catch
            ' before CmdFormat or the checks change.
            AnsGeneral = CShort(CommP2KPtr.SetCommandFormat("P2K"))
            CmdFormat = "P2K"
            MenuCmdFormatP2K.Checked = True
            MenuCmdFormatP2K05.Checked = False
            Call SaveSetting("CPB", "Settings", "CmdFormat", Trim("P2K"))
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub MenuCmdFormatP2K05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCmdFormatP2K05.Click
        Try
            ' Same path as the P2K handler, with the menu checks mirrored.
            AnsGeneral = CShort(CommP2KPtr.SetCommandFormat("P2K05"))
            CmdFormat = "P2K05"
            MenuCmdFormatP2K.Checked = False
            MenuCmdFormatP2K05.Checked = True
            Call SaveSetting("CPB", "Settings", "CmdFormat", Trim("P2K05"))
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub MenuPSTUSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuPSTUSB.Click
        Try
            CommMode = CommModeType.PSTUSB
            SetupUSBMode("PSTUSB")
            MenuGNPOUSB.Checked = False
            MenuGNPOBLAN.Checked = False
            MenuPSTUSB.Checked = True
            MenuPSTBLAN.Checked = False
            MenuMLinkUSB.Checked = False
            MenuMLinkBLAN.Checked = False

            Call SaveSetting("CPB", "Settings", "CommMode", Trim("PSTUSB"))
            
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub MenuPSTBLAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuPSTBLAN.Click
        Try
            ' PST over BLAN maps to PSTTCPIPUSB, which WndProc shows as pink on a PST device
            ' arrival.
            CommMode = CommModeType.PSTTCPIPUSB
            SetupUSBMode("PSTTCPIPUSB")
            MenuGNPOUSB.Checked = False
            MenuGNPOBLAN.Checked = False
            MenuPSTUSB.Checked = False
            MenuPSTBLAN.Checked = True
            MenuMLinkUSB.Checked = False
            MenuMLinkBLAN.Checked = False
            Call SaveSetting("CPB", "Settings", "CommMode", Trim("PSTTCPIPUSB"))

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
#End Region


    ''' <summary>
    ''' Watches the custom device messages before normal processing to update the connection
    ''' picture.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Try
            ' Modem-device arrival messages turn the indicator blue whatever the current CommMode
            ' is.
            If (m.Msg = WM_PST_MDMDEVICE_ARRIVAL Or _
                m.Msg = WM_GNPO_MDMDEVICE_ARRIVAL Or _
                m.Msg = WM_MLINK_MDMDEVICE_ARRIVAL) Then

                PictureBoxRadioConnection.Image = ImageBlue

            ElseIf (m.Msg = WM_GNPO_BLAN_DEVICE_CONNECT Or _
                m.Msg = WM_MLINK_BLAN_DEVICE_CONNECT) Then

                PictureBoxRadioConnection.Image = ImagePink

            ElseIf (m.Msg = WM_PST_BLAN_DEVICE_ENUMERATION) Then

                PictureBoxRadioConnection.Image = ImageYellow

            ElseIf (m.Msg = WM_PST_DEVICE_ARRIVAL Or _
                    m.Msg = WM_GNPO_DEVICE_ARRIVAL Or _
                    m.Msg = WM_MLINK_DEVICE_ARRIVAL) Then

                ' On a plain device arrival the color follows CommMode: USB modes give green, the
                ' GNPO and MLink TCP/IP modes give yellow, and PSTTCPIPUSB gives pink. For
                ' example, after MenuPSTBLAN_Click a WM_PST_DEVICE_ARRIVAL shows ImagePink.
                If (CommMode = CommModeType.PSTUSB Or CommMode = CommModeType.GNPOUSB Or _
                    CommMode = CommModeType.MLINKUSB) Then

                    PictureBoxRadioConnection.Image = ImageGreen

                ElseIf (CommMode = CommModeType.TCPIPUSB Or CommMode = CommModeType.MLINKTCPIPUSB) Then

                    PictureBoxRadioConnection.Image = ImageYellow

                ElseIf (CommMode = CommModeType.PSTTCPIPUSB) Then

                    PictureBoxRadioConnection.Image = ImagePink

                End If

            ElseIf (m.Msg = WM_GNPO_DEVICE_REMOVAL Or _
                m.Msg = WM_PST_DEVICE_REMOVAL Or _
                m.Msg = WM_MLINK_DEVICE_REMOVAL) Then

                ' Removal of any of the three device families shows red.
                PictureBoxRadioConnection.Image = ImageRed

            End If

            ' The base procedure runs for every message, including the ones handled above, so
            ' default form processing still happens. It sits inside the Try, so an exception from
            ' it also goes to ErrorHandler.
            MyBase.WndProc(m)
        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub MenuMLinkUSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuMLinkUSB.Click
        Try
            ' MLink over USB maps to MLINKUSB, which WndProc shows as green on device arrival.
            CommMode = CommModeType.MLINKUSB
            SetupUSBMode("MLINKUSB")
            MenuGNPOUSB.Checked = False
            MenuGNPOBLAN.Checked = False
            MenuPSTUSB.Checked = False
            MenuPSTBLAN.Checked = False
            MenuMLinkUSB.Checked = True
            MenuMLinkBLAN.Checked = False

            Call SaveSetting("CPB", "Settings", "CommMode", Trim("MLINKUSB"))

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub MenuMLinkBLAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuMLinkBLAN.Click
        Try
            ' MLink over BLAN maps to MLINKTCPIPUSB, which WndProc shows as yellow on device
            ' arrival.
            CommMode = CommModeType.MLINKTCPIPUSB
            SetupUSBMode("MLINKTCPIPUSB")
            MenuGNPOUSB.Checked = False
            MenuGNPOBLAN.Checked = False
            MenuPSTUSB.Checked = False
            MenuPSTBLAN.Checked = False
            MenuMLinkUSB.Checked = False
            MenuMLinkBLAN.Checked = True

            Call SaveSetting("CPB", "Settings", "CommMode", Trim("MLINKTCPIPUSB"))

        Catch ex As Exception
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
