' Keeps the device-family header form and the USB or TCP/IP link setup in step with the global
' MasterMode after a tab change. UpdateCommModePostTabChange branches on MA to pick the header
' form. It then branches on CommMode to decide whether only the ComboBoxMode selection changes or
' SetupUSBMode also reruns for each checked menu item. It compares MasterMode with OldMasterMode,
' so callers must set MasterMode first and leave OldMasterMode holding the previous value. After
' the branches, OldMasterMode is brought up to date and the mode is stored with SaveSetting, so a
' repeat call with an unchanged mode matches no branch and only saves again.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Module General

#Region " Update CDMA Comm Mode "
    ''' <summary>
    ''' Acts only on four MasterMode/OldMasterMode pairs: QC after P2K, P2K after QC, and QC or P2K
    ''' after an empty OldMasterMode. For example, under CDMA1X and GNPOUSB, MasterMode "P2K" with
    ''' OldMasterMode "QC" selects index 8 in the header combo, then calls SetupUSBMode("USB") if
    ''' the GNPO USB menu item is checked. Any other pair leaves the combos, port and link setup
    ''' untouched, including the same value twice or a padded value such as "QC ".
    ''' </summary>
    Public Sub UpdateCommModePostTabChange()

        ' Any exception inside goes to ErrorHandler and also skips the OldMasterMode assignment
        ' near the end, so the next call still compares against the old value.
        Try

            ' Processes window messages already queued, such as those from the tab change, before
            ' the header combo is changed; other handlers can run here, including any that change
            ' MasterMode or CommMode.
            System.Windows.Forms.Application.DoEvents()

            ' MA picks which header form's ComboBoxMode is driven: CDMA1X, i3G, i3GSM or Common.
            ' An MA value outside these four matches no case, and only the bookkeeping after the
            ' Select runs.
            Select Case MA

                Case MAType.CDMA1X

                    ' CommMode splits into three groups: USB links, TCP/IP-over-USB links and
                    ' RS232. The USB and TCP/IP groups may rerun link setup on a QC/P2K switch,
                    ' while RS232 only moves the combo; a CommMode outside all three does nothing
                    ' here.
                    Select Case CommMode
                        Case CommModeType.GNPOUSB, CommModeType.PSTUSB, CommModeType.MLINKUSB

                            ' A switch between QC and P2K is the only case that reruns
                            ' SetupUSBMode; the first-time cases further down, with an empty
                            ' OldMasterMode, only move the combo.
                            If MasterMode = "QC" And OldMasterMode = "P2K" Then

                                ' The i7500a sub model uses index 2 for QC rather than 0 and is
                                ' also excluded from the link setup below, so for it only the
                                ' combo changes.
                                If SubMA = SubMAType.i7500a Then
                                    FormCDMA1X_HeaderPtr.ComboBoxMode.SelectedIndex = 2
                                Else
                                    ' Assigning SelectedIndex raises the combo's
                                    ' SelectedIndexChanged event when the index actually changes,
                                    ' so any handler on that combo runs before the link setup
                                    ' below.
                                    FormCDMA1X_HeaderPtr.ComboBoxMode.SelectedIndex = 0 'QC
                                End If

                                'GoTo socket stuffs
                                If SubMA <> SubMAType.i7500a Then

                                    ' Each checked menu item triggers its own SetupUSBMode call,
                                    ' in the order GNPO, PST, MLink; if more than one is checked,
                                    ' SetupUSBMode runs once per item in that order.
                                    If FormMDIMainPtr.MenuGNPOUSB.Checked = True Then
                                        ' For QC the USB mode names carry a MODEM suffix, as with
                                        ' "USBMODEM" here; the P2K branch passes the same names
                                        ' without it.
                                        SetupUSBMode("USBMODEM")
                                    End If
                                    If FormMDIMainPtr.MenuPSTUSB.Checked = True Then
                                        SetupUSBMode("PSTUSBMODEM")
                                    End If
                                    If FormMDIMainPtr.MenuMLinkUSB.Checked = True Then
                                        SetupUSBMode("MLINKUSBMODEM")
                                    End If
                                End If

                            ElseIf MasterMode = "P2K" And OldMasterMode = "QC" Then
                                ' P2K maps to index 8 for the USB and TCP/IP groups but to 7 in
                                ' the RS232 group below; both numbers depend on the order of the
                                ' combo's items.
                                FormCDMA1X_HeaderPtr.ComboBoxMode.SelectedIndex = 8 'P2K

                                'GoTo socket stuffs
                                If SubMA <> SubMAType.i7500a Then

                                    If FormMDIMainPtr.MenuGNPOUSB.Checked = True Then
                                        ' The P2K names drop the MODEM suffix; the same three menu
                                        ' items are checked in the same order as in the QC branch.
                                        SetupUSBMode("USB")
                                    End If
                                    If FormMDIMainPtr.MenuPSTUSB.Checked = True Then
                                        SetupUSBMode("PSTUSB")
                                    End If
                                    If FormMDIMainPtr.MenuMLinkUSB.Checked = True Then
                                        SetupUSBMode("MLINKUSB")
                                    End If
                                End If

                            ElseIf MasterMode = "QC" And OldMasterMode = "" Then
                                ' An empty OldMasterMode gives no previous mode to switch away
                                ' from, so only the combo is set and SetupUSBMode is not called.
                                If SubMA = SubMAType.i7500a Then
                                    FormCDMA1X_HeaderPtr.ComboBoxMode.SelectedIndex = 2
                                Else
                                    FormCDMA1X_HeaderPtr.ComboBoxMode.SelectedIndex = 0 'QC
                                End If

                            ElseIf MasterMode = "P2K" And OldMasterMode = "" Then
                                ' Same index 8 as the P2K switch branch, without any link setup.
                                FormCDMA1X_HeaderPtr.ComboBoxMode.SelectedIndex = 8 'P2K

                            End If

                        ' For the TCP/IP-over-USB links, a QC/P2K switch sets NetworkSocketsPort
                        ' as well as rerunning setup; the first-time cases again only move the
                        ' combo.
                        Case CommModeType.TCPIPUSB, CommModeType.PSTTCPIPUSB, CommModeType.MLINKTCPIPUSB

                            If MasterMode = "QC" And OldMasterMode = "P2K" Then

                                If SubMA = SubMAType.i7500a Then
                                    FormCDMA1X_HeaderPtr.ComboBoxMode.SelectedIndex = 2
                                Else
                                    FormCDMA1X_HeaderPtr.ComboBoxMode.SelectedIndex = 0 'QC
                                End If

                                'GoTo socket stuffs
                                If SubMA <> SubMAType.i7500a Then
                                    ' QC uses port 11008 and P2K uses 11000. The port is assigned
                                    ' before the SetupUSBMode calls, so any call that reads
                                    ' NetworkSocketsPort sees the value for the new mode. For the
                                    ' i7500a the port keeps its previous value.
                                    NetworkSocketsPort = 11008

                                    ' Here the menus are checked in the order GNPO, MLink, PST,
                                    ' unlike the USB group's GNPO, PST, MLink.
                                    If FormMDIMainPtr.MenuGNPOTCPIPUSB.Checked = True Then
                                        ' The TCP/IP mode strings are identical for QC and P2K;
                                        ' the two directions differ only in the combo index and
                                        ' the port value set just above.
                                        SetupUSBMode("TCPIPUSB")
                                    End If
                                    If FormMDIMainPtr.MenuMLinkTCPIPUSB.Checked = True Then
                                        SetupUSBMode("MLINKTCPIPUSB")
                                    End If
                                    If FormMDIMainPtr.MenuPSTTCPIPUSB.Checked = True Then
                                        SetupUSBMode("PSTTCPIPUSB")
                                    End If
                                End If

                            ElseIf MasterMode = "P2K" And OldMasterMode = "QC" Then
                                FormCDMA1X_HeaderPtr.ComboBoxMode.SelectedIndex = 8 'P2K

                                'GoTo socket stuffs
                                If SubMA <> SubMAType.i7500a Then
                                    ' Switching back to P2K resets the port to 11000 before the
                                    ' same three setup calls.
                                    NetworkSocketsPort = 11000

                                    If FormMDIMainPtr.MenuGNPOTCPIPUSB.Checked = True Then
                                        SetupUSBMode("TCPIPUSB")
                                    End If
                                    If FormMDIMainPtr.MenuMLinkTCPIPUSB.Checked = True Then
                                        SetupUSBMode("MLINKTCPIPUSB")
                                    End If
                                    If FormMDIMainPtr.MenuPSTTCPIPUSB.Checked = True Then
                                        SetupUSBMode("PSTTCPIPUSB")
                                    End If
                                End If

                            ElseIf MasterMode = "QC" And OldMasterMode = "" Then
                                ' First-time QC under TCP/IP leaves NetworkSocketsPort unchanged,
                                ' since the port is only written in the two switch branches.
                                If SubMA = SubMAType.i7500a Then
                                    FormCDMA1X_HeaderPtr.ComboBoxMode.SelectedIndex = 2
                                Else
                                    FormCDMA1X_HeaderPtr.ComboBoxMode.SelectedIndex = 0 'QC
                                End If

                            ElseIf MasterMode = "P2K" And OldMasterMode = "" Then
                                FormCDMA1X_HeaderPtr.ComboBoxMode.SelectedIndex = 8 'P2K

                            End If

                        ' RS232 calls no SetupUSBMode, leaves the port alone and has no sub-model
                        ' exception, so QC is index 0 here even for the i7500a.
                        Case CommModeType.RS232

                            If MasterMode = "QC" And OldMasterMode = "P2K" Then
                                FormCDMA1X_HeaderPtr.ComboBoxMode.SelectedIndex = 0 'QC
                            ElseIf MasterMode = "P2K" And OldMasterMode = "QC" Then
                                ' Index 7 rather than the 8 used by the other two groups; the
                                ' first-time P2K branch below uses the same 7.
                                FormCDMA1X_HeaderPtr.ComboBoxMode.SelectedIndex = 7 'P2K
                            ElseIf MasterMode = "QC" And OldMasterMode = "" Then
                                FormCDMA1X_HeaderPtr.ComboBoxMode.SelectedIndex = 0 'QC
                            ElseIf MasterMode = "P2K" And OldMasterMode = "" Then
                                FormCDMA1X_HeaderPtr.ComboBoxMode.SelectedIndex = 7 'P2K
                            End If

                    End Select

                ' The i3G family has no sub-model exception: its QC index is 0 in every group, and
                ' a USB or TCP/IP switch reaches the menu checks without any SubMA test.
                Case MAType.i3G

                    Select Case CommMode
                        Case CommModeType.GNPOUSB, CommModeType.PSTUSB, CommModeType.MLINKUSB

                            ' Nothing here depends on SubMA, so every checked USB menu item is set
                            ' up in either switch direction.
                            If MasterMode = "QC" And OldMasterMode = "P2K" Then
                                    Form3G_HeaderPtr.ComboBoxMode.SelectedIndex = 0 'QC
                                    'GoTo socket stuffs
                                    If FormMDIMainPtr.MenuGNPOUSB.Checked = True Then
                                        SetupUSBMode("USBMODEM")
                                    End If
                                    If FormMDIMainPtr.MenuPSTUSB.Checked = True Then
                                        SetupUSBMode("PSTUSBMODEM")
                                    End If
                                    If FormMDIMainPtr.MenuMLinkUSB.Checked = True Then
                                        SetupUSBMode("MLINKUSBMODEM")
                                    End If
                            ElseIf MasterMode = "P2K" And OldMasterMode = "QC" Then
                                    ' P2K is index 8 for i3G USB as well, and the plain names
                                    ' without the MODEM suffix are passed.
                                    Form3G_HeaderPtr.ComboBoxMode.SelectedIndex = 8 'P2K
                                    'GoTo socket stuffs
                                    If FormMDIMainPtr.MenuGNPOUSB.Checked = True Then
                                        SetupUSBMode("USB")
                                    End If
                                    If FormMDIMainPtr.MenuPSTUSB.Checked = True Then
                                        SetupUSBMode("PSTUSB")
                                    End If
                                    If FormMDIMainPtr.MenuMLinkUSB.Checked = True Then
                                        SetupUSBMode("MLINKUSB")
                                    End If
                            ElseIf MasterMode = "QC" And OldMasterMode = "" Then
                                    Form3G_HeaderPtr.ComboBoxMode.SelectedIndex = 0 'QC
                            ElseIf MasterMode = "P2K" And OldMasterMode = "" Then
                                    Form3G_HeaderPtr.ComboBoxMode.SelectedIndex = 8 'P2K

                            End If

                        Case CommModeType.TCPIPUSB, CommModeType.PSTTCPIPUSB, CommModeType.MLINKTCPIPUSB

                            ' Same port values as the other families, 11008 for QC and 11000 for
                            ' P2K, written before any setup call.
                            If MasterMode = "QC" And OldMasterMode = "P2K" Then
                                Form3G_HeaderPtr.ComboBoxMode.SelectedIndex = 0 'QC
                                'GoTo socket stuffs
                                NetworkSocketsPort = 11008
                                If FormMDIMainPtr.MenuGNPOTCPIPUSB.Checked = True Then
                                    SetupUSBMode("TCPIPUSB")
                                End If
                                If FormMDIMainPtr.MenuMLinkTCPIPUSB.Checked = True Then
                                    SetupUSBMode("MLINKTCPIPUSB")
                                End If
                                If FormMDIMainPtr.MenuPSTTCPIPUSB.Checked = True Then
                                    SetupUSBMode("PSTTCPIPUSB")
                                End If
                            ElseIf MasterMode = "P2K" And OldMasterMode = "QC" Then
                                Form3G_HeaderPtr.ComboBoxMode.SelectedIndex = 8 'P2K
                                'GoTo socket stuffs
                                NetworkSocketsPort = 11000
                                If FormMDIMainPtr.MenuGNPOTCPIPUSB.Checked = True Then
                                    SetupUSBMode("TCPIPUSB")
                                End If
                                If FormMDIMainPtr.MenuMLinkTCPIPUSB.Checked = True Then
                                    SetupUSBMode("MLINKTCPIPUSB")
                                End If
                                If FormMDIMainPtr.MenuPSTTCPIPUSB.Checked = True Then
                                    SetupUSBMode("PSTTCPIPUSB")
                                End If
                            ElseIf MasterMode = "QC" And OldMasterMode = "" Then
                                Form3G_HeaderPtr.ComboBoxMode.SelectedIndex = 0 'QC
                            ElseIf MasterMode = "P2K" And OldMasterMode = "" Then
                                Form3G_HeaderPtr.ComboBoxMode.SelectedIndex = 8 'P2K
                            End If

                        ' Same RS232 mapping as CDMA1X: 0 for QC and 7 for P2K, with no link
                        ' setup.
                        Case CommModeType.RS232

                            If MasterMode = "QC" And OldMasterMode = "P2K" Then
                                Form3G_HeaderPtr.ComboBoxMode.SelectedIndex = 0 'QC
                            ElseIf MasterMode = "P2K" And OldMasterMode = "QC" Then
                                Form3G_HeaderPtr.ComboBoxMode.SelectedIndex = 7 'P2K
                            ElseIf MasterMode = "QC" And OldMasterMode = "" Then
                                Form3G_HeaderPtr.ComboBoxMode.SelectedIndex = 0 'QC
                            ElseIf MasterMode = "P2K" And OldMasterMode = "" Then
                                Form3G_HeaderPtr.ComboBoxMode.SelectedIndex = 7 'P2K
                            End If

                    End Select

                ' The i3GSM family follows the CDMA1X layout, with the i7201 sub model in the
                ' special role: QC index 2, and no link setup or port change.
                Case MAType.i3GSM

                    Select Case CommMode
                        Case CommModeType.GNPOUSB, CommModeType.PSTUSB, CommModeType.MLINKUSB

                            If MasterMode = "QC" And OldMasterMode = "P2K" Then

                                ' For the i7201, QC selects index 2 instead of 0, on both the
                                ' switch branch and the first-time branch.
                                If SubMA = SubMAType.i7201 Then
                                    Form3GSM_HeaderPtr.ComboBoxMode.SelectedIndex = 2
                                Else
                                    Form3GSM_HeaderPtr.ComboBoxMode.SelectedIndex = 0 'QC
                                End If

                                'GoTo socket stuffs
                                If SubMA <> SubMAType.i7201 Then
                                    If FormMDIMainPtr.MenuGNPOUSB.Checked = True Then
                                        SetupUSBMode("USBMODEM")
                                    End If
                                    If FormMDIMainPtr.MenuPSTUSB.Checked = True Then
                                        SetupUSBMode("PSTUSBMODEM")
                                    End If
                                    If FormMDIMainPtr.MenuMLinkUSB.Checked = True Then
                                        SetupUSBMode("MLINKUSBMODEM")
                                    End If
                                End If

                            ElseIf MasterMode = "P2K" And OldMasterMode = "QC" Then
                                Form3GSM_HeaderPtr.ComboBoxMode.SelectedIndex = 8 'P2K

                                'GoTo socket stuffs
                                If SubMA <> SubMAType.i7201 Then
                                    If FormMDIMainPtr.MenuGNPOUSB.Checked = True Then
                                        SetupUSBMode("USB")
                                    End If
                                    If FormMDIMainPtr.MenuPSTUSB.Checked = True Then
                                        SetupUSBMode("PSTUSB")
                                    End If
                                    If FormMDIMainPtr.MenuMLinkUSB.Checked = True Then
                                        SetupUSBMode("MLINKUSB")
                                    End If
                                End If

                            ElseIf MasterMode = "QC" And OldMasterMode = "" Then
                                If SubMA = SubMAType.i7201 Then
                                    Form3GSM_HeaderPtr.ComboBoxMode.SelectedIndex = 2
                                Else
                                    Form3GSM_HeaderPtr.ComboBoxMode.SelectedIndex = 0 'QC
                                End If

                            ElseIf MasterMode = "P2K" And OldMasterMode = "" Then
                                Form3GSM_HeaderPtr.ComboBoxMode.SelectedIndex = 8 'P2K

                            End If

                        Case CommModeType.TCPIPUSB, CommModeType.PSTTCPIPUSB, CommModeType.MLINKTCPIPUSB

                            If MasterMode = "QC" And OldMasterMode = "P2K" Then

                                If SubMA = SubMAType.i7201 Then
                                    Form3GSM_HeaderPtr.ComboBoxMode.SelectedIndex = 2
                                Else
                                    Form3GSM_HeaderPtr.ComboBoxMode.SelectedIndex = 0 'QC
                                End If

                                'GoTo socket stuffs
                                If SubMA <> SubMAType.i7201 Then

                                    ' Skipped for the i7201, which therefore keeps whatever
                                    ' NetworkSocketsPort value an earlier call or other code left.
                                    NetworkSocketsPort = 11008
                                    If FormMDIMainPtr.MenuGNPOTCPIPUSB.Checked = True Then
                                        SetupUSBMode("TCPIPUSB")
                                    End If
                                    If FormMDIMainPtr.MenuMLinkTCPIPUSB.Checked = True Then
                                        SetupUSBMode("MLINKTCPIPUSB")
                                    End If
                                    If FormMDIMainPtr.MenuPSTTCPIPUSB.Checked = True Then
                                        SetupUSBMode("PSTTCPIPUSB")
                                    End If
                                End If

                            ElseIf MasterMode = "P2K" And OldMasterMode = "QC" Then
                                Form3GSM_HeaderPtr.ComboBoxMode.SelectedIndex = 8 'P2K

                                'GoTo socket stuffs
                                If SubMA <> SubMAType.i7201 Then
                                    ' Same P2K port as the other families, again skipped for the
                                    ' i7201.
                                    NetworkSocketsPort = 11000
                                    If FormMDIMainPtr.MenuGNPOTCPIPUSB.Checked = True Then
                                        SetupUSBMode("TCPIPUSB")
                                    End If
                                    If FormMDIMainPtr.MenuMLinkTCPIPUSB.Checked = True Then
                                        SetupUSBMode("MLINKTCPIPUSB")
                                    End If
                                    If FormMDIMainPtr.MenuPSTTCPIPUSB.Checked = True Then
                                        SetupUSBMode("PSTTCPIPUSB")
                                    End If
                                End If

                            ElseIf MasterMode = "QC" And OldMasterMode = "" Then
                                If SubMA = SubMAType.i7201 Then
                                    Form3GSM_HeaderPtr.ComboBoxMode.SelectedIndex = 2
                                Else
                                    Form3GSM_HeaderPtr.ComboBoxMode.SelectedIndex = 0 'QC
                                End If

                            ElseIf MasterMode = "P2K" And OldMasterMode = "" Then
                                Form3GSM_HeaderPtr.ComboBoxMode.SelectedIndex = 8 'P2K

                            End If

                        ' RS232 for i3GSM ignores SubMA, so the i7201 also gets index 0 for QC
                        ' here.
                        Case CommModeType.RS232

                            If MasterMode = "QC" And OldMasterMode = "P2K" Then
                                Form3GSM_HeaderPtr.ComboBoxMode.SelectedIndex = 0 'QC
                            ElseIf MasterMode = "P2K" And OldMasterMode = "QC" Then
                                Form3GSM_HeaderPtr.ComboBoxMode.SelectedIndex = 7 'P2K
                            ElseIf MasterMode = "QC" And OldMasterMode = "" Then
                                Form3GSM_HeaderPtr.ComboBoxMode.SelectedIndex = 0 'QC
                            ElseIf MasterMode = "P2K" And OldMasterMode = "" Then
                                Form3GSM_HeaderPtr.ComboBoxMode.SelectedIndex = 7 'P2K
                            End If

                    End Select

                ' The Common family follows the same layout again: the i6x00 sub model takes QC
                ' index 2 and skips the setup and port work.
                Case MAType.Common

                    Select Case CommMode
                        Case CommModeType.GNPOUSB, CommModeType.PSTUSB, CommModeType.MLINKUSB

                            If MasterMode = "QC" And OldMasterMode = "P2K" Then

                                ' For the i6x00, QC selects index 2 instead of 0, on both the
                                ' switch branch and the first-time branch.
                                If SubMA = SubMAType.i6x00 Then
                                    FormCommon_HeaderPtr.ComboBoxMode.SelectedIndex = 2
                                Else
                                    FormCommon_HeaderPtr.ComboBoxMode.SelectedIndex = 0 'QC
                                End If

                                'GoTo socket stuffs
                                If SubMA <> SubMAType.i6x00 Then
                                    If FormMDIMainPtr.MenuGNPOUSB.Checked = True Then
                                        SetupUSBMode("USBMODEM")
                                    End If
                                    If FormMDIMainPtr.MenuPSTUSB.Checked = True Then
                                        SetupUSBMode("PSTUSBMODEM")
                                    End If
                                    If FormMDIMainPtr.MenuMLinkUSB.Checked = True Then
                                        SetupUSBMode("MLINKUSBMODEM")
                                    End If
                                End If

                            ElseIf MasterMode = "P2K" And OldMasterMode = "QC" Then
                                FormCommon_HeaderPtr.ComboBoxMode.SelectedIndex = 8 'P2K

                                'GoTo socket stuffs
                                If SubMA <> SubMAType.i6x00 Then
                                    If FormMDIMainPtr.MenuGNPOUSB.Checked = True Then
                                        SetupUSBMode("USB")
                                    End If
                                    If FormMDIMainPtr.MenuPSTUSB.Checked = True Then
                                        SetupUSBMode("PSTUSB")
                                    End If
                                    If FormMDIMainPtr.MenuMLinkUSB.Checked = True Then
                                        SetupUSBMode("MLINKUSB")
                                    End If
                                End If

                            ElseIf MasterMode = "QC" And OldMasterMode = "" Then
                                If SubMA = SubMAType.i6x00 Then
                                    FormCommon_HeaderPtr.ComboBoxMode.SelectedIndex = 2
                                Else
                                    FormCommon_HeaderPtr.ComboBoxMode.SelectedIndex = 0 'QC
                                End If
                            ElseIf MasterMode = "P2K" And OldMasterMode = "" Then
                                FormCommon_HeaderPtr.ComboBoxMode.SelectedIndex = 8 'P2K
                            End If

                        ' TCP/IP for Common uses the same 11008/11000 port rule, skipped for the
                        ' i6x00.
                        Case CommModeType.TCPIPUSB, CommModeType.PSTTCPIPUSB, CommModeType.MLINKTCPIPUSB

                            If MasterMode = "QC" And OldMasterMode = "P2K" Then

                                If SubMA = SubMAType.i6x00 Then
                                    FormCommon_HeaderPtr.ComboBoxMode.SelectedIndex = 2
                                Else
                                    FormCommon_HeaderPtr.ComboBoxMode.SelectedIndex = 0 'QC
                                End If

                                'GoTo socket stuffs
                                If SubMA <> SubMAType.i6x00 Then
                                    NetworkSocketsPort = 11008

                                    If FormMDIMainPtr.MenuGNPOTCPIPUSB.Checked = True Then
                                        SetupUSBMode("TCPIPUSB")
                                    End If
                                    If FormMDIMainPtr.MenuMLinkTCPIPUSB.Checked = True Then
                                        SetupUSBMode("MLINKTCPIPUSB")
                                    End If
                                    If FormMDIMainPtr.MenuPSTTCPIPUSB.Checked = True Then
                                        SetupUSBMode("PSTTCPIPUSB")
                                    End If
                                End If

                            ElseIf MasterMode = "P2K" And OldMasterMode = "QC" Then
                                FormCommon_HeaderPtr.ComboBoxMode.SelectedIndex = 8 'P2K

                                'GoTo socket stuffs
                                If SubMA <> SubMAType.i6x00 Then
                                    ' Same P2K port as the other families; the i6x00 keeps its
                                    ' previous port.
                                    NetworkSocketsPort = 11000

                                    If FormMDIMainPtr.MenuGNPOTCPIPUSB.Checked = True Then
                                        SetupUSBMode("TCPIPUSB")
                                    End If
                                    If FormMDIMainPtr.MenuMLinkTCPIPUSB.Checked = True Then
                                        SetupUSBMode("MLINKTCPIPUSB")
                                    End If
                                    If FormMDIMainPtr.MenuPSTTCPIPUSB.Checked = True Then
                                        SetupUSBMode("PSTTCPIPUSB")
                                    End If
                                End If

                            ElseIf MasterMode = "QC" And OldMasterMode = "" Then
                                If SubMA = SubMAType.i6x00 Then
                                    FormCommon_HeaderPtr.ComboBoxMode.SelectedIndex = 2
                                Else
                                    FormCommon_HeaderPtr.ComboBoxMode.SelectedIndex = 0 'QC
                                End If
                            ElseIf MasterMode = "P2K" And OldMasterMode = "" Then
                                FormCommon_HeaderPtr.ComboBoxMode.SelectedIndex = 8 'P2K
                            End If

                        ' RS232 for Common uses index 0 for QC and 7 for P2K, independent of
                        ' SubMA.
                        Case CommModeType.RS232

                            If MasterMode = "QC" And OldMasterMode = "P2K" Then
                                FormCommon_HeaderPtr.ComboBoxMode.SelectedIndex = 0 'QC
                            ElseIf MasterMode = "P2K" And OldMasterMode = "QC" Then
                                FormCommon_HeaderPtr.ComboBoxMode.SelectedIndex = 7 'P2K
                            ElseIf MasterMode = "QC" And OldMasterMode = "" Then
                                FormCommon_HeaderPtr.ComboBoxMode.SelectedIndex = 0 'QC
                            ElseIf MasterMode = "P2K" And OldMasterMode = "" Then
                                FormCommon_HeaderPtr.ComboBoxMode.SelectedIndex = 7 'P2K
                            End If

                    End Select

            End Select

            ' Recorded only after the form and link updates, so the comparisons above saw the
            ' previous mode. It is updated even when no branch matched, including for MA or
            ' CommMode values not handled above.
            OldMasterMode = MasterMode

            ' Persists the trimmed MasterMode under RadioComm/Settings with SaveSetting, which
            ' writes to the current user's registry area for Visual Basic program settings; the
            ' untrimmed value stays in MasterMode and OldMasterMode.
            VB.SaveSetting("RadioComm", "Settings", "MasterMode", Trim(MasterMode))

            ' Processes window messages queued during the combo changes and link setup before
            ' control returns to the caller.
            System.Windows.Forms.Application.DoEvents()

        Catch ex As Exception
            ' Passes the exception with an empty string and two Nothing arguments and does not
            ' rethrow it, so the caller cannot tell that the update stopped partway and that
            ' OldMasterMode was not updated.
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub
#End Region 'Update CDMA Comm Mode

End Module
