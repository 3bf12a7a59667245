' Sets up and runs the main window. On load it gets the COMMP2K and COMMQC objects from Engine,
' loads the five status icons and shrinks them, then takes one of two paths. In RADIOCOMM mode it
' hides the settings and status controls. In any other mode it restores the saved comm mode and
' command format from the registry by calling the same menu handlers a user would click. WndProc
' watches custom device messages and swaps the connection icon, and the colour chosen for a plain
' arrival depends on the CommMode those handlers set. All state is shared through globals such as
' CommMode, CmdFormat, MA, SubMA and the Image variables.
Option Explicit On

Imports System
Imports System.IO
Imports Microsoft.VisualBasic.DateAndTime
Imports Microsoft.VisualBasic
Imports System.Threading
Imports System.Drawing
Imports System.Runtime.InteropServices.Marshal

Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Order matters here: the comm pointers must be found before the settings are restored,
    ''' because the command format handlers call CommP2KPtr.SetCommandFormat. Any exception skips
    ''' the rest of Load and goes to ErrorHandler.
    ''' </summary>
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sCommModeSetting As String
        Dim sCmdFormatSetting As String

        Try

            ' This is set before the title is built, so the caption shows the version.
            FIVersion = StripVersion() 'move FI version to global variable for use in other modules


            FormMainPtr.Text = "FactoryInformation v" & FIVersion

            FormMainPtr.StartPosition = FormStartPosition.CenterScreen 'Center FormMain
            '********************************************************************************************************
            '* Assign pointers to CommP2K and CommQC classes                                                        *
            '*                                                                                                      *
            '********************************************************************************************************
            CommP2KPtr = Engine.GetObjectReference("COMMP2K", Found)
            ' The code treats Found = 0 as a failed lookup. It closes the form and returns before
            ' any later step can use the pointer.
            If Found = 0 Then
                IntResponse = MsgBox("Could not find COMMP2K pointer.  Check settings and retry.  Cannot continue.", MsgBoxStyle.Critical, "Error")
                FormMainPtr.Close()
                Return
            End If
            CommQCPtr = Engine.GetObjectReference("COMMQC", Found)
            ' COMMQC gets the same check as COMMP2K, so Load only goes past this point when both
            ' lookups set Found to a non-zero value.
            If Found = 0 Then
                IntResponse = MsgBox("Could not find COMMQC pointer.  Check settings and retry.  Cannot continue.", MsgBoxStyle.Critical, "Error")
                FormMainPtr.Close()
                Return
            End If

            '********************************************************************************************************
            '* Load icon images to be used later.                                                                   *
            '*                                                                                                      *
            '********************************************************************************************************
            ImageRed = Image.FromFile(IO.Path.Combine(FIAppPath, "Red.gif"))
            ' The files are read from FIAppPath. If a file is missing or unreadable, FromFile
            ' throws, the Catch handles it, and the icons and mode setup below are skipped.
            ImageBlue = Image.FromFile(IO.Path.Combine(FIAppPath, "Blue.gif"))
            ImageGreen = Image.FromFile(IO.Path.Combine(FIAppPath, "Green.gif"))
            ImagePink = Image.FromFile(IO.Path.Combine(FIAppPath, "Pink.gif"))
            ImageYellow = Image.FromFile(IO.Path.Combine(FIAppPath, "Yellow.gif"))

            'set height and width of the above images.
            'do this because the default size of the images is too large.
            ImageBlue = ShrinkImage(ImageBlue)
            ImageRed = ShrinkImage(ImageRed)
            ImageGreen = ShrinkImage(ImageGreen)
            ImagePink = ShrinkImage(ImagePink)
            ImageYellow = ShrinkImage(ImageYellow)

            ' Red is the starting state. It stays until WndProc receives one of the device
            ' messages.
            PictureBoxRadioConnection.Image = ImageRed 'initialize image to red

            ' Only the exact string RADIOCOMM takes this branch. Any other RunAs value, including
            ' an empty one, gets the full menu and status UI.
            If RunAs = "RADIOCOMM" Then 'running in RadioComm mode
                MenuSettings.Visible = False
                txtStatus.Visible = False
                lblRadioConnection.Visible = False
                PictureBoxRadioConnection.Visible = False
                ' In this mode the command format is read back from the COMMP2K object, not
                ' restored from the registry or chosen by menu.
                CmdFormat = CommP2KPtr.Command_Format
                'set P2K and QC command class command timeout to default
                AnsGeneral = CShort(CommP2KPtr.SetCmdTimeout(CmdTimeout))

                ' These keys are under the RadioComm section as LastMA and LastSubMA. This form
                ' only reads them; the MA menu handlers write to the FI section instead.
                MA = CType(Val(GetSetting("RadioComm", "Settings", "LastMA", "")), MAType)
                SubMA = CType(Val(GetSetting("RadioComm", "Settings", "LastSubMA", "")), SubMAType)
            Else
                MenuItemMain.Visible = True
                MenuSettings.Visible = True
                txtStatus.Visible = True
                lblRadioConnection.Visible = True
                PictureBoxRadioConnection.Visible = True
                'set P2K and QC command class command timeout to default
                AnsGeneral = CShort(CommP2KPtr.SetCmdTimeout(CmdTimeout))

                'set UI to whatever last settings were in PST if PST config file was found
                sCommModeSetting = GetSetting("FI", "Settings", "CommMode", "")
                ' Both strings are read before any handler runs, because the handlers themselves
                ' overwrite the same registry keys.
                sCmdFormatSetting = GetSetting("FI", "Settings", "CmdFormat", "")

                ' The MA handlers store the numeric value as text, so Val turns it back into a
                ' number before the cast to MAType and SubMAType.
                MA = CType(Val(GetSetting("FI", "Settings", "MA", "")), MAType)
                SubMA = CType(Val(GetSetting("FI", "Settings", "SubMA", "")), SubMAType)

                ' Calling the click handlers directly repeats every side effect of a real click:
                ' CommMode, SetupUSBMode, the exclusive menu check and the registry save. For
                ' example, a stored PSTTCPIPUSB calls MenuPSTBLAN_Click, which sets CommMode to
                ' PSTTCPIPUSB and checks only MenuPSTBLAN.
                Select Case sCommModeSetting
                    Case "USB"
                        Call MenuGNPOUSB_Click(FormMainPtr, New System.EventArgs())
                    Case "TCPIPUSB"
                        Call MenuGNPOBLAN_Click(FormMainPtr, New System.EventArgs())
                    Case "PSTUSB"
                        Call MenuPSTUSB_Click(FormMainPtr, New System.EventArgs())
                    Case "PSTTCPIPUSB"
                        Call MenuPSTBLAN_Click(FormMainPtr, New System.EventArgs())
                    Case "MLINKUSB"
                        Call MenuMLinkUSB_Click(FormMainPtr, New System.EventArgs())
                    Case "MLINKTCPIPUSB"
                        Call MenuMLinkBLAN_Click(FormMainPtr, New System.EventArgs())
                    ' An unrecognised or absent value falls back to GNPO USB. The handler already
                    ' saves USB, so the next line writes the same value again.
                    Case Else   'default setting
                        Call MenuGNPOUSB_Click(FormMainPtr, New System.EventArgs())
                        SaveSetting("FI", "Settings", "CommMode", Trim("USB")) 'save setting to registry
                End Select
                ' This runs after the comm mode is restored, and only after both pointers were
                ' found. Any value other than P2K05 ends up as P2K.
                Select Case sCmdFormatSetting
                    Case "P2K"
                        Call MenuCmdFormatP2K_Click(FormMainPtr, New System.EventArgs())
                    Case "P2K05"
                        Call MenuCmdFormatP2K05_Click(FormMainPtr, New System.EventArgs())
                    Case Else   'default setting
                        Call MenuCmdFormatP2K_Click(FormMainPtr, New System.EventArgs())
                        SaveSetting("FI", "Settings", "CmdFormat", Trim("P2K")) 'save setting to registry
                End Select
            End If
        Catch Exp As Exception
            ' The calling function name passed on is always empty here, in every handler of this
            ' form.
            Dim sCallingFunction As String = ""
            ErrorHandler(Exp, sCallingFunction)
        End Try
    End Sub

    ''' <summary>
    ''' Returns a new 20 by 20 thumbnail. The Finally disposes the input whether or not
    ''' GetThumbnailImage succeeds, so callers must replace their reference with the returned image.
    ''' </summary>
    Private Function ShrinkImage(ByVal Full As Image) As Image
        Try
            Return Full.GetThumbnailImage(20, 20, dummyCallBack, System.IntPtr.Zero)
        Finally
            Full.Dispose()
        End Try
    End Function

    '**************************************************************************
    '  Purpose: 
    '       Intercepts Windows messages, allowing control to display 
    '       device connection changes.
    '
    '  Inputs: 
    '       m - Message object
    '
    '  Outputs:
    '       None
    '  History:
    '       Date            Version         Description
    '       =====================================================================
    '       10/24/2006      1.1.1           Added Case for PST mdmDevice.  Removed redundant Logging statement.
    '       04/06/2007      1.1.5           Added US1533 code - Enable GNPO Device Plug/Unplug
    '***************************************************************************
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)

        ' The message IDs are compared one by one with Or, and the first matching branch picks the
        ' icon. Messages that match nothing leave the icon unchanged.
        Try

            If m.Msg = WM_PST_MDMDEVICE_ARRIVAL Or m.Msg = WM_GNPO_MDMDEVICE_ARRIVAL Or m.Msg = WM_MLINK_MDMDEVICE_ARRIVAL Then    '1.1.5   04/6/2007 replace WM_DEVICE_ARRIVAL with WM_GNPO_MDMDEVICE_ARRIVAL
                ' Modem device arrival from any of the PST, GNPO or MLink sources shows blue,
                ' whatever the current CommMode.
                PictureBoxRadioConnection.Image = ImageBlue
            ElseIf m.Msg = WM_GNPO_BLAN_DEVICE_CONNECT Or m.Msg = WM_MLINK_BLAN_DEVICE_CONNECT Then
                ' A BLAN connect from GNPO or MLink shows pink. A PST BLAN enumeration shows
                ' yellow.
                PictureBoxRadioConnection.Image = ImagePink
            ElseIf m.Msg = WM_PST_BLAN_DEVICE_ENUMERATION Then
                PictureBoxRadioConnection.Image = ImageYellow
            ElseIf m.Msg = WM_PST_DEVICE_ARRIVAL Or m.Msg = WM_GNPO_DEVICE_ARRIVAL Or m.Msg = WM_MLINK_DEVICE_ARRIVAL Then    '1.1.5   04/6/2007 ADD WM_GNPO_DEVICE_ARRIVAL
                ' A plain arrival is coloured by the current CommMode. The three USB modes give
                ' green; GNPO and MLink TCP/IP give yellow; PST TCP/IP gives pink. For example,
                ' after MenuGNPOBLAN_Click sets TCPIPUSB, an arrival shows yellow.
                If CommMode = CommModeType.PSTUSB Or CommMode = CommModeType.GNPOUSB Or CommMode = CommModeType.MLINKUSB Then        '1.1.5   04/6/2007
                    PictureBoxRadioConnection.Image = ImageGreen
                ElseIf CommMode = CommModeType.TCPIPUSB Or CommMode = CommModeType.MLINKTCPIPUSB Then
                    PictureBoxRadioConnection.Image = ImageYellow
                ElseIf CommMode = CommModeType.PSTTCPIPUSB Then
                    PictureBoxRadioConnection.Image = ImagePink
                End If
            ElseIf m.Msg = WM_GNPO_DEVICE_REMOVAL Or m.Msg = WM_PST_DEVICE_REMOVAL Or m.Msg = WM_MLINK_DEVICE_REMOVAL Then      '1.1.5   04/6/2007
                ' Removal from any of the three sources resets the icon to red, the same as at
                ' startup.
                PictureBoxRadioConnection.Image = ImageRed
            End If

            ' The base handler still runs for every message, matched or not, so normal form
            ' processing continues after the icon update.
            MyBase.WndProc(m)

        Catch Exp As Exception
            Dim sCallingFunction As String = ""
            ErrorHandler(Exp, sCallingFunction)
        End Try

    End Sub

    ''' <summary>
    ''' Every comm mode handler follows the same pattern. It sets CommMode, passes a mode string to
    ''' SetupUSBMode, checks exactly one of the six mode items and saves that same string. Each
    ''' string must match a Case label in Load, or the saved mode falls back to USB on the next
    ''' start.
    ''' </summary>
    Private Sub MenuGNPOUSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuGNPOUSB.Click

        Try

            CommMode = CommModeType.GNPOUSB
            SetupUSBMode("USB")
            MenuGNPOUSB.Checked = True
            MenuGNPOBLAN.Checked = False
            MenuPSTUSB.Checked = False
            MenuPSTBLAN.Checked = False
            MenuMLinkBLAN.Checked = False
            MenuMLinkUSB.Checked = False
            'save setting to registry
            SaveSetting("FI", "Settings", "CommMode", Trim("USB"))

        Catch Exp As Exception
            Dim sCallingFunction As String = ""
            ErrorHandler(Exp, sCallingFunction)
        End Try

    End Sub

    ''' <summary>
    ''' The PST USB mode uses the string PSTUSB both for SetupUSBMode and for the saved setting.
    ''' </summary>
    Private Sub MenuPSTUSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuPSTUSB.Click

        Try

            CommMode = CommModeType.PSTUSB
            SetupUSBMode("PSTUSB")
            MenuGNPOUSB.Checked = False
            MenuGNPOBLAN.Checked = False
            MenuPSTUSB.Checked = True
            MenuPSTBLAN.Checked = False
            MenuMLinkBLAN.Checked = False
            MenuMLinkUSB.Checked = False
            'save setting to registry
            SaveSetting("FI", "Settings", "CommMode", Trim("PSTUSB"))

        Catch Exp As Exception
            Dim sCallingFunction As String = ""
            ErrorHandler(Exp, sCallingFunction)
        End Try

    End Sub

    ''' <summary>
    ''' The GNPO BLAN menu item is stored under the string TCPIPUSB. The CommMode value TCPIPUSB is
    ''' what WndProc checks to show yellow on arrival.
    ''' </summary>
    Private Sub MenuGNPOBLAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuGNPOBLAN.Click

        Try

            CommMode = CommModeType.TCPIPUSB
            SetupUSBMode("TCPIPUSB")
            MenuGNPOUSB.Checked = False
            MenuGNPOBLAN.Checked = True
            MenuPSTUSB.Checked = False
            MenuPSTBLAN.Checked = False
            MenuMLinkBLAN.Checked = False
            MenuMLinkUSB.Checked = False
            'save setting to registry
            SaveSetting("FI", "Settings", "CommMode", Trim("TCPIPUSB"))

        Catch Exp As Exception
            Dim sCallingFunction As String = ""
            ErrorHandler(Exp, sCallingFunction)
        End Try

    End Sub

    ''' <summary>
    ''' The PST BLAN item uses PSTTCPIPUSB for CommMode, SetupUSBMode and the registry. WndProc
    ''' shows pink for this mode when a device arrives.
    ''' </summary>
    Private Sub MenuPSTBLAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuPSTBLAN.Click

        Try

            CommMode = CommModeType.PSTTCPIPUSB
            SetupUSBMode("PSTTCPIPUSB")
            MenuGNPOUSB.Checked = False
            MenuGNPOBLAN.Checked = False
            MenuPSTUSB.Checked = False
            MenuPSTBLAN.Checked = True
            MenuMLinkBLAN.Checked = False
            MenuMLinkUSB.Checked = False
            'save setting to registry
            SaveSetting("FI", "Settings", "CommMode", Trim("PSTTCPIPUSB"))

        Catch Exp As Exception
            Dim sCallingFunction As String = ""
            ErrorHandler(Exp, sCallingFunction)
        End Try

    End Sub

    ''' <summary>
    ''' The result of SetCommandFormat is kept in AnsGeneral as a Short. CmdFormat, the two menu
    ''' checks and the registry are updated whatever that result is.
    ''' </summary>
    Private Sub MenuCmdFormatP2K_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCmdFormatP2K.Click

        Try
            AnsGeneral = CShort(CommP2KPtr.SetCommandFormat("P2K"))
            CmdFormat = "P2K"
            MenuCmdFormatP2K.Checked = True
            MenuCmdFormatP2K05.Checked = False
            'save setting to registry
            SaveSetting("FI", "Settings", "CmdFormat", Trim("P2K"))

        Catch Exp As Exception
            Dim sCallingFunction As String = ""
            ErrorHandler(Exp, sCallingFunction)
        End Try

    End Sub

    ''' <summary>
    ''' This mirrors the P2K handler with the string P2K05, which Load also recognises when it
    ''' restores the format.
    ''' </summary>
    Private Sub MenuCmdFormatP2K05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCmdFormatP2K05.Click

        Try
            AnsGeneral = CShort(CommP2KPtr.SetCommandFormat("P2K05"))
            CmdFormat = "P2K05"
            MenuCmdFormatP2K.Checked = False
            MenuCmdFormatP2K05.Checked = True
            'save setting to registry
            SaveSetting("FI", "Settings", "CmdFormat", Trim("P2K05"))

        Catch Exp As Exception
            Dim sCallingFunction As String = ""
            ErrorHandler(Exp, sCallingFunction)
        End Try

    End Sub

    ''' <summary>
    ''' The MLink BLAN item shares the yellow arrival colour with GNPO BLAN, because WndProc groups
    ''' MLINKTCPIPUSB with TCPIPUSB.
    ''' </summary>
    Private Sub MenuMLinkBLAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuMLinkBLAN.Click

        Try

            CommMode = CommModeType.MLINKTCPIPUSB
            SetupUSBMode("MLINKTCPIPUSB")
            MenuGNPOUSB.Checked = False
            MenuGNPOBLAN.Checked = False
            MenuPSTUSB.Checked = False
            MenuPSTBLAN.Checked = False
            MenuMLinkBLAN.Checked = True
            MenuMLinkUSB.Checked = False
            'save setting to registry
            SaveSetting("FI", "Settings", "CommMode", Trim("MLINKTCPIPUSB"))

        Catch Exp As Exception
            Dim sCallingFunction As String = ""
            ErrorHandler(Exp, sCallingFunction)
        End Try

    End Sub

    ''' <summary>
    ''' The MLink USB item is grouped with the other USB modes in WndProc, so an arrival shows
    ''' green.
    ''' </summary>
    Private Sub MenuMLinkUSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuMLinkUSB.Click

        Try

            CommMode = CommModeType.MLINKUSB
            SetupUSBMode("MLINKUSB")
            MenuGNPOUSB.Checked = False
            MenuGNPOBLAN.Checked = False
            MenuPSTUSB.Checked = False
            MenuPSTBLAN.Checked = False
            MenuMLinkBLAN.Checked = False
            MenuMLinkUSB.Checked = True
            'save setting to registry
            SaveSetting("FI", "Settings", "CommMode", Trim("MLINKUSB"))

        Catch Exp As Exception
            Dim sCallingFunction As String = ""
            ErrorHandler(Exp, sCallingFunction)
        End Try

    End Sub

    Private Sub cmdDefFileInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDefFileInfo.Click
        ' The text box contents go unchanged to GetDefFileInfo with True, and the returned string
        ' replaces the result box.
        txtDefFileData.Text = GetDefFileInfo(txtDefFileInfo.Text, True)
    End Sub

    Private Sub cmdFactoryInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFactoryInfo.Click
        ' This works the same way as the definition file button, using GetFactoryInfo and the
        ' factory text boxes.
        txtFactoryData.Text = GetFactoryInfo(txtFactoryInfo.Text, True) '1.1.2
    End Sub

    Private Sub MenuItemMA3G_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemMA3G.Click
        ' Str puts a leading space before a non-negative number, and Trim removes it. For example,
        ' a value of 3 becomes " 3" and is saved as "3", which Val reads back in Load. These
        ' handlers do not change SubMA in memory or in the registry.
        MA = MAType.i3G
        'save setting to registry
        SaveSetting("FI", "Settings", "MA", Trim(Str(MA)))
    End Sub

    Private Sub MenuItemMA3GSM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemMA3GSM.Click
        MA = MAType.i3GSM
        'save setting to registry
        SaveSetting("FI", "Settings", "MA", Trim(Str(MA)))
    End Sub

    Private Sub MenuItemMACDMA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemMACDMA.Click
        MA = MAType.CDMA
        'save setting to registry
        SaveSetting("FI", "Settings", "MA", Trim(Str(MA)))
    End Sub

    Private Sub MenuItemMAGSM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemMAGSM.Click
        MA = MAType.GSM
        'save setting to registry
        SaveSetting("FI", "Settings", "MA", Trim(Str(MA)))
    End Sub

    Private Sub MenuItemMATDMA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemMATDMA.Click
        MA = MAType.TDMA
        'save setting to registry
        SaveSetting("FI", "Settings", "MA", Trim(Str(MA)))
    End Sub

    Private Sub MenuItemMACDMA1X5100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemMACDMA1X5100.Click
        ' The CDMA1X items set and save both MA and SubMA, so the sub-type restored in Load stays
        ' paired with the last CDMA1X choice.
        MA = MAType.CDMA1X
        SubMA = SubMAType.i510x
        'save setting to registry
        SaveSetting("FI", "Settings", "MA", Trim(Str(MA)))
        SaveSetting("FI", "Settings", "SubMA", Trim(Str(SubMA)))
    End Sub

    Private Sub MenuItemMACDMA1X5100iDen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemMACDMA1X5100iDen.Click
        ' This differs from the plain 510x item only in the SubMA value, i510x_iden. MA is still
        ' set to CDMA1X.
        MA = MAType.CDMA1X
        SubMA = SubMAType.i510x_iden
        'save setting to registry
        SaveSetting("FI", "Settings", "MA", Trim(Str(MA)))
        SaveSetting("FI", "Settings", "SubMA", Trim(Str(SubMA)))
    End Sub

    Private Sub MenuItemMACDMA1X6050_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemMACDMA1X6050.Click
        ' Each of the following items sets MA to CDMA1X and saves it again, even if it was already
        ' CDMA1X, and saves its own SubMA value.
        MA = MAType.CDMA1X
        SubMA = SubMAType.i6050
        'save setting to registry
        SaveSetting("FI", "Settings", "MA", Trim(Str(MA)))
        SaveSetting("FI", "Settings", "SubMA", Trim(Str(SubMA)))
    End Sub

    Private Sub MenuItemMACDMA1X6100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemMACDMA1X6100.Click
        MA = MAType.CDMA1X
        SubMA = SubMAType.i6100
        'save setting to registry
        SaveSetting("FI", "Settings", "MA", Trim(Str(MA)))
        SaveSetting("FI", "Settings", "SubMA", Trim(Str(SubMA)))
    End Sub

    Private Sub MenuItemMACDMA1X6300_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemMACDMA1X6300.Click
        MA = MAType.CDMA1X
        SubMA = SubMAType.i6300
        'save setting to registry
        SaveSetting("FI", "Settings", "MA", Trim(Str(MA)))
        SaveSetting("FI", "Settings", "SubMA", Trim(Str(SubMA)))
    End Sub

    Private Sub MenuItemMACDMA1X6500_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemMACDMA1X6500.Click
        MA = MAType.CDMA1X
        SubMA = SubMAType.i6500
        'save setting to registry
        SaveSetting("FI", "Settings", "MA", Trim(Str(MA)))
        SaveSetting("FI", "Settings", "SubMA", Trim(Str(SubMA)))
    End Sub

    Private Sub MenuItemMACDMA1X6x50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemMACDMA1X6x50.Click
        ' This is the last CDMA1X item and follows the same save pattern. The most recent pair
        ' written here is what Load reads back on the next start.
        MA = MAType.CDMA1X
        SubMA = SubMAType.i6x50
        'save setting to registry
        SaveSetting("FI", "Settings", "MA", Trim(Str(MA)))
        SaveSetting("FI", "Settings", "SubMA", Trim(Str(SubMA)))
    End Sub

End Class
