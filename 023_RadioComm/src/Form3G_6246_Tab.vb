' Acts as a tab strip that swaps in a separate panel form for each tab caption and records which
' communication mode that panel uses. On every selection change, the handler first copies the
' twenty Diag Memory address boxes into user settings, once that panel has been loaded. It then
' matches the selected tab's caption against fixed strings. For a match, it hides the same
' nineteen panel forms, places the chosen one just inside this form's corner, shows it, and sets
' the shared MasterMode to "P2K" for the 3G tabs or "QC" for the others.
' UpdateCommModePostTabChange and a focus reset follow, and any exception goes to ErrorHandler.
' Option Strict Off lets the handler read SelectedTab from a sender typed as Object through late
' binding.
Option Strict Off
Option Explicit On
''' <summary>
''' Holds only the tab strip; each panel is a separate form reached through a shared ...Ptr
''' variable, moved and shown or hidden rather than placed inside this form.
''' </summary>
Public Class Form3G_6246_Tab
    Inherits System.Windows.Forms.Form

    ' Set once the Diag Memory case has filled the address boxes from settings.
    Private MemoryAddressesLoaded As Boolean = False

    ''' <summary>
    ''' Despite its name, this runs on TabMain.SelectedIndexChanged. It fires on every selection
    ''' change, whether from a mouse click, the keyboard or code that sets the selected tab.
    ''' </summary>
    Public Sub TabMain_Click(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles TabMain.SelectedIndexChanged
        ' Receives the selected tab's caption, which is the only key used to pick a panel; tab
        ' indexes play no part.
        Dim TabSelection As String
        ' One Try covers both the settings save and the panel switch, so a failure in the save
        ' skips the whole switch and falls through to ErrorHandler.
        Try

            ' Cleared before the save block so the variable holds a defined value even if an
            ' exception occurs before the caption is read.
            TabSelection = ""
            ' The twenty memory addresses are saved on every tab change, before any panel is
            ' hidden. That way edits in the Diag Memory panel are stored whichever tab comes next.
            ' The save runs only after the Diag Memory case has loaded the boxes from settings,
            ' and the stored values become whatever the boxes hold at that moment. SaveSetting
            ' keeps them in the user's registry under
            ' RadioComm\Settings. The key names MEMORYADDRESS1 to MEMORYADDRESS20 must match the
            ' GetSetting calls in the Diag Memory case.
            If MemoryAddressesLoaded Then
            ' Box N is written to key MEMORYADDRESSN, one call per box. If any call throws, the
            ' later boxes are not saved and no panel change happens on this selection.
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS1", FormCDMA1X_Diag3Ptr.txtAddress1.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS2", FormCDMA1X_Diag3Ptr.txtAddress2.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS3", FormCDMA1X_Diag3Ptr.txtAddress3.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS4", FormCDMA1X_Diag3Ptr.txtAddress4.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS5", FormCDMA1X_Diag3Ptr.txtAddress5.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS6", FormCDMA1X_Diag3Ptr.txtAddress6.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS7", FormCDMA1X_Diag3Ptr.txtAddress7.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS8", FormCDMA1X_Diag3Ptr.txtAddress8.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS9", FormCDMA1X_Diag3Ptr.txtAddress9.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS10", FormCDMA1X_Diag3Ptr.txtAddress10.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS11", FormCDMA1X_Diag3Ptr.txtAddress11.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS12", FormCDMA1X_Diag3Ptr.txtAddress12.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS13", FormCDMA1X_Diag3Ptr.txtAddress13.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS14", FormCDMA1X_Diag3Ptr.txtAddress14.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS15", FormCDMA1X_Diag3Ptr.txtAddress15.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS16", FormCDMA1X_Diag3Ptr.txtAddress16.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS17", FormCDMA1X_Diag3Ptr.txtAddress17.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS18", FormCDMA1X_Diag3Ptr.txtAddress18.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS19", FormCDMA1X_Diag3Ptr.txtAddress19.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS20", FormCDMA1X_Diag3Ptr.txtAddress20.Text)
            End If


            ' sender is late-bound here, so any control raising this event must expose
            ' SelectedTab.Text. If no tab is selected, SelectedTab is Nothing, the access throws,
            ' and ErrorHandler receives it.
            TabSelection = sender.SelectedTab.Text
            ' There is no Case Else. A caption matching none of these strings hides nothing, shows
            ' nothing and leaves MasterMode as it was, yet UpdateCommModePostTabChange below still
            ' runs. Renaming a tab caption in the designer therefore silently disables its panel.
            Select Case TabSelection

                ' Every case begins by hiding all nineteen panel forms, including its own target,
                ' so only one panel is visible at the fixed spot afterward. Adding a new panel
                ' form means adding its Hide call to every case.
                Case "FTM Common 1" 'Common 1
                    Form3G_1Ptr.Hide()
                    Form3G_2Ptr.Hide()
                    Form3G_3Ptr.Hide()
                    Form3G_4Ptr.Hide()
                    Form3G_5Ptr.Hide()
                    Form3G_6Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    ' MasterMode is already "QC" by the time LoadNVDropDowns runs in this case.
                    MasterMode = "QC"
                    ' Only this tab triggers the NV drop-down load, and it repeats on each visit
                    ' to this tab for as long as NV_Selections_Loaded stays False.
                    If NV_Selections_Loaded = False Then LoadNVDropDowns()
                    ' The panel is placed relative to the form that Form3G_6246_TabPtr refers to.
                    ' For example, with that form at Top 100 and Left 50, the panel lands at Top
                    ' 128 and Left 53, just below the tab headers. Every case uses the same +28
                    ' and +3 offsets.
                    FormCDMA1X_FTM2Ptr.Top = Form3G_6246_TabPtr.Top + 28
                    FormCDMA1X_FTM2Ptr.Left = Form3G_6246_TabPtr.Left + 3
                    FormCDMA1X_FTM2Ptr.Show()


                ' The "FTM GSM" caption maps to FormCDMA1X_FTM3Ptr. Unlike the Common 1 case, no
                ' NV loading happens here.
                Case "FTM GSM" 'GSM
                    Form3G_1Ptr.Hide()
                    Form3G_2Ptr.Hide()
                    Form3G_3Ptr.Hide()
                    Form3G_4Ptr.Hide()
                    Form3G_5Ptr.Hide()
                    Form3G_6Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    MasterMode = "QC"

                    FormCDMA1X_FTM3Ptr.Top = Form3G_6246_TabPtr.Top + 28
                    FormCDMA1X_FTM3Ptr.Left = Form3G_6246_TabPtr.Left + 3
                    FormCDMA1X_FTM3Ptr.Show()

                ' The "FTM Audio" caption maps to FormCDMA1X_FTM4Ptr.
                Case "FTM Audio" 'Audio
                    Form3G_1Ptr.Hide()
                    Form3G_2Ptr.Hide()
                    Form3G_3Ptr.Hide()
                    Form3G_4Ptr.Hide()
                    Form3G_5Ptr.Hide()
                    Form3G_6Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_FTM4Ptr.Top = Form3G_6246_TabPtr.Top + 28
                    FormCDMA1X_FTM4Ptr.Left = Form3G_6246_TabPtr.Left + 3
                    FormCDMA1X_FTM4Ptr.Show()
                    ' Here MasterMode is set after Show, so while the panel is being shown
                    ' MasterMode still holds the previous tab's value.
                    MasterMode = "QC"


                ' "FTM 10" maps to FormCDMA1X_FTM10Ptr. The following FTM cases do not follow the
                ' numbers in their captions: GSM BER uses FTM11, WCDMA uses FTM12, WCDMA BER uses
                ' FTM13, Polar uses FTM14, BT uses FTM16 and AGPS uses FTM17.
                Case "FTM 10" 'FTM 10
                    Form3G_1Ptr.Hide()
                    Form3G_2Ptr.Hide()
                    Form3G_3Ptr.Hide()
                    Form3G_4Ptr.Hide()
                    Form3G_5Ptr.Hide()
                    Form3G_6Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    MasterMode = "QC"
                    ' MasterMode is set before the panel is moved and shown in this case.
                    FormCDMA1X_FTM10Ptr.Top = Form3G_6246_TabPtr.Top + 28
                    FormCDMA1X_FTM10Ptr.Left = Form3G_6246_TabPtr.Left + 3
                    FormCDMA1X_FTM10Ptr.Show()



                ' Maps "FTM GSM BER" to FormCDMA1X_FTM11Ptr.
                Case "FTM GSM BER" 'GSM BER
                    Form3G_1Ptr.Hide()
                    Form3G_2Ptr.Hide()
                    Form3G_3Ptr.Hide()
                    Form3G_4Ptr.Hide()
                    Form3G_5Ptr.Hide()
                    Form3G_6Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    MasterMode = "QC"
                    FormCDMA1X_FTM11Ptr.Top = Form3G_6246_TabPtr.Top + 28
                    FormCDMA1X_FTM11Ptr.Left = Form3G_6246_TabPtr.Left + 3
                    FormCDMA1X_FTM11Ptr.Show()


                ' Maps "FTM WCDMA" to FormCDMA1X_FTM12Ptr.
                Case "FTM WCDMA" 'WCDMA
                    Form3G_1Ptr.Hide()
                    Form3G_2Ptr.Hide()
                    Form3G_3Ptr.Hide()
                    Form3G_4Ptr.Hide()
                    Form3G_5Ptr.Hide()
                    Form3G_6Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    MasterMode = "QC"

                    FormCDMA1X_FTM12Ptr.Top = Form3G_6246_TabPtr.Top + 28
                    FormCDMA1X_FTM12Ptr.Left = Form3G_6246_TabPtr.Left + 3
                    FormCDMA1X_FTM12Ptr.Show()


                ' Maps "FTM WCDMA BER" to FormCDMA1X_FTM13Ptr.
                Case "FTM WCDMA BER" 'WCDMA BER
                    Form3G_1Ptr.Hide()
                    Form3G_2Ptr.Hide()
                    Form3G_3Ptr.Hide()
                    Form3G_4Ptr.Hide()
                    Form3G_5Ptr.Hide()
                    Form3G_6Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    MasterMode = "QC"

                    FormCDMA1X_FTM13Ptr.Top = Form3G_6246_TabPtr.Top + 28
                    FormCDMA1X_FTM13Ptr.Left = Form3G_6246_TabPtr.Left + 3
                    FormCDMA1X_FTM13Ptr.Show()


                ' Maps "FTM Polar" to FormCDMA1X_FTM14Ptr.
                Case "FTM Polar" 'Polar
                    Form3G_1Ptr.Hide()
                    Form3G_2Ptr.Hide()
                    Form3G_3Ptr.Hide()
                    Form3G_4Ptr.Hide()
                    Form3G_5Ptr.Hide()
                    Form3G_6Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    MasterMode = "QC"
                    FormCDMA1X_FTM14Ptr.Top = Form3G_6246_TabPtr.Top + 28
                    FormCDMA1X_FTM14Ptr.Left = Form3G_6246_TabPtr.Left + 3
                    FormCDMA1X_FTM14Ptr.Show()


                ' Maps "FTM BT" to FormCDMA1X_FTM16Ptr.
                Case "FTM BT" 'Bluetooth
                    Form3G_1Ptr.Hide()
                    Form3G_2Ptr.Hide()
                    Form3G_3Ptr.Hide()
                    Form3G_4Ptr.Hide()
                    Form3G_5Ptr.Hide()
                    Form3G_6Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    MasterMode = "QC"
                    FormCDMA1X_FTM16Ptr.Top = Form3G_6246_TabPtr.Top + 28
                    FormCDMA1X_FTM16Ptr.Left = Form3G_6246_TabPtr.Left + 3
                    FormCDMA1X_FTM16Ptr.Show()


                ' Maps "FTM AGPS" to FormCDMA1X_FTM17Ptr, the last of the FTM panels in the hide
                ' list.
                Case "FTM AGPS" 'AGPS
                    Form3G_1Ptr.Hide()
                    Form3G_2Ptr.Hide()
                    Form3G_3Ptr.Hide()
                    Form3G_4Ptr.Hide()
                    Form3G_5Ptr.Hide()
                    Form3G_6Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    MasterMode = "QC"
                    FormCDMA1X_FTM17Ptr.Top = Form3G_6246_TabPtr.Top + 28
                    FormCDMA1X_FTM17Ptr.Left = Form3G_6246_TabPtr.Left + 3
                    FormCDMA1X_FTM17Ptr.Show()


                ' The six "3G n" captions map directly to Form3G_nPtr. These are the only cases
                ' that switch MasterMode to "P2K".
                Case "3G 1"
                    Form3G_1Ptr.Hide()
                    Form3G_2Ptr.Hide()
                    Form3G_3Ptr.Hide()
                    Form3G_4Ptr.Hide()
                    Form3G_5Ptr.Hide()
                    Form3G_6Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    ' Uses the same +28 and +3 placement as the other panels, so 3G and FTM panels
                    ' share one screen position.
                    Form3G_1Ptr.Top = Form3G_6246_TabPtr.Top + 28
                    Form3G_1Ptr.Left = Form3G_6246_TabPtr.Left + 3
                    Form3G_1Ptr.Show()
                    ' "P2K" is assigned after Show. A panel that reads MasterMode while it is
                    ' being shown still sees the mode of the previous tab, for example "QC" when
                    ' arriving from an FTM tab.
                    MasterMode = "P2K"

                ' "3G 2" shows Form3G_2Ptr and sets "P2K" after Show, as in "3G 1".
                Case "3G 2"
                    Form3G_1Ptr.Hide()
                    Form3G_2Ptr.Hide()
                    Form3G_3Ptr.Hide()
                    Form3G_4Ptr.Hide()
                    Form3G_5Ptr.Hide()
                    Form3G_6Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    Form3G_2Ptr.Top = Form3G_6246_TabPtr.Top + 28
                    Form3G_2Ptr.Left = Form3G_6246_TabPtr.Left + 3
                    Form3G_2Ptr.Show()
                    MasterMode = "P2K"

                ' "3G 3" shows Form3G_3Ptr, following the same steps as the other 3G cases.
                Case "3G 3"
                    Form3G_1Ptr.Hide()
                    Form3G_2Ptr.Hide()
                    Form3G_3Ptr.Hide()
                    Form3G_4Ptr.Hide()
                    Form3G_5Ptr.Hide()
                    Form3G_6Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    Form3G_3Ptr.Top = Form3G_6246_TabPtr.Top + 28
                    Form3G_3Ptr.Left = Form3G_6246_TabPtr.Left + 3
                    Form3G_3Ptr.Show()
                    MasterMode = "P2K"

                ' "3G 4" shows Form3G_4Ptr and sets "P2K" after Show.
                Case "3G 4"
                    Form3G_1Ptr.Hide()
                    Form3G_2Ptr.Hide()
                    Form3G_3Ptr.Hide()
                    Form3G_4Ptr.Hide()
                    Form3G_5Ptr.Hide()
                    Form3G_6Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    Form3G_4Ptr.Top = Form3G_6246_TabPtr.Top + 28
                    Form3G_4Ptr.Left = Form3G_6246_TabPtr.Left + 3
                    Form3G_4Ptr.Show()
                    MasterMode = "P2K"

                ' "3G 5" shows Form3G_5Ptr and sets "P2K" after Show.
                Case "3G 5"
                    Form3G_1Ptr.Hide()
                    Form3G_2Ptr.Hide()
                    Form3G_3Ptr.Hide()
                    Form3G_4Ptr.Hide()
                    Form3G_5Ptr.Hide()
                    Form3G_6Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    Form3G_5Ptr.Top = Form3G_6246_TabPtr.Top + 28
                    Form3G_5Ptr.Left = Form3G_6246_TabPtr.Left + 3
                    Form3G_5Ptr.Show()
                    MasterMode = "P2K"

                ' "3G 6" shows Form3G_6Ptr, the last P2K panel.
                Case "3G 6"
                    Form3G_1Ptr.Hide()
                    Form3G_2Ptr.Hide()
                    Form3G_3Ptr.Hide()
                    Form3G_4Ptr.Hide()
                    Form3G_5Ptr.Hide()
                    Form3G_6Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    Form3G_6Ptr.Top = Form3G_6246_TabPtr.Top + 28
                    Form3G_6Ptr.Left = Form3G_6246_TabPtr.Left + 3
                    Form3G_6Ptr.Show()
                    MasterMode = "P2K"


                ' "Diag GSM" maps to FormCDMA1X_Diag2Ptr and returns MasterMode to "QC" after
                ' Show.
                Case "Diag GSM" 'DiagGSM
                    Form3G_1Ptr.Hide()
                    Form3G_2Ptr.Hide()
                    Form3G_3Ptr.Hide()
                    Form3G_4Ptr.Hide()
                    Form3G_5Ptr.Hide()
                    Form3G_6Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_Diag2Ptr.Top = Form3G_6246_TabPtr.Top + 28
                    FormCDMA1X_Diag2Ptr.Left = Form3G_6246_TabPtr.Left + 3
                    FormCDMA1X_Diag2Ptr.Show()
                    MasterMode = "QC"


                ' "Diag Memory" maps to FormCDMA1X_Diag3Ptr. Its address boxes are refilled while
                ' the panel is still hidden from the Hide calls below, and it is shown only after
                ' all twenty are set.
                Case "Diag Memory" 'Diagnostic Memory
                    Form3G_1Ptr.Hide()
                    Form3G_2Ptr.Hide()
                    Form3G_3Ptr.Hide()
                    Form3G_4Ptr.Hide()
                    Form3G_5Ptr.Hide()
                    Form3G_6Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    ' The addresses are reloaded from settings each time this tab is opened.
                    ' When the save above ran first in this same call, the boxes come back with
                    ' the values they held a moment ago. A key never saved comes back as empty
                    ' text, because "" is the default.
                    FormCDMA1X_Diag3Ptr.txtAddress1.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS1", "")
                    FormCDMA1X_Diag3Ptr.txtAddress2.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS2", "")
                    FormCDMA1X_Diag3Ptr.txtAddress3.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS3", "")
                    FormCDMA1X_Diag3Ptr.txtAddress4.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS4", "")
                    FormCDMA1X_Diag3Ptr.txtAddress5.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS5", "")
                    FormCDMA1X_Diag3Ptr.txtAddress6.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS6", "")
                    FormCDMA1X_Diag3Ptr.txtAddress7.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS7", "")
                    FormCDMA1X_Diag3Ptr.txtAddress8.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS8", "")
                    FormCDMA1X_Diag3Ptr.txtAddress9.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS9", "")
                    FormCDMA1X_Diag3Ptr.txtAddress10.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS10", "")
                    FormCDMA1X_Diag3Ptr.txtAddress11.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS11", "")
                    FormCDMA1X_Diag3Ptr.txtAddress12.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS12", "")
                    FormCDMA1X_Diag3Ptr.txtAddress13.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS13", "")
                    FormCDMA1X_Diag3Ptr.txtAddress14.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS14", "")
                    FormCDMA1X_Diag3Ptr.txtAddress15.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS15", "")
                    FormCDMA1X_Diag3Ptr.txtAddress16.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS16", "")
                    FormCDMA1X_Diag3Ptr.txtAddress17.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS17", "")
                    FormCDMA1X_Diag3Ptr.txtAddress18.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS18", "")
                    FormCDMA1X_Diag3Ptr.txtAddress19.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS19", "")
                    FormCDMA1X_Diag3Ptr.txtAddress20.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS20", "")
                    ' The flag is raised only after all twenty boxes hold stored values. Until
                    ' then, for example when the user goes from "FTM GSM" straight to "Updates",
                    ' the save block is skipped, so the boxes' initial contents never overwrite
                    ' stored addresses. The flag is never lowered in this handler.
                    MemoryAddressesLoaded = True
                    ' Positioned after the boxes are filled, with the same +28 and +3 offsets.
                    FormCDMA1X_Diag3Ptr.Top = Form3G_6246_TabPtr.Top + 28
                    FormCDMA1X_Diag3Ptr.Left = Form3G_6246_TabPtr.Left + 3
                    FormCDMA1X_Diag3Ptr.Show()
                    MasterMode = "QC"

                ' "Updates" maps to FormRCUpdatesPtr, which is also the last form in every hide
                ' list.
                Case "Updates" 'Updates
                    Form3G_1Ptr.Hide()
                    Form3G_2Ptr.Hide()
                    Form3G_3Ptr.Hide()
                    Form3G_4Ptr.Hide()
                    Form3G_5Ptr.Hide()
                    Form3G_6Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    ' The updates panel is placed at the same offset as the others, so it replaces
                    ' whichever panel was showing.
                    FormRCUpdatesPtr.Top = Form3G_6246_TabPtr.Top + 28
                    FormRCUpdatesPtr.Left = Form3G_6246_TabPtr.Left + 3
                    FormRCUpdatesPtr.Show()
                    MasterMode = "QC"
            End Select
            ' Runs after every selection change, matched or not, by which point MasterMode already
            ' reflects the chosen tab. It is skipped only when an earlier step throws.
            UpdateCommModePostTabChange()

            ' Focus is requested for the tab strip after the panel's Show, as the final step of a
            ' successful switch.
            TabMain.Focus()
        Catch ex As System.Exception
            ' The exception goes to ErrorHandler with an empty string and two Nothing arguments. A
            ' failure partway through a case can leave every panel hidden and MasterMode
            ' unchanged, since nothing here restores the earlier state.
            ErrorHandler(ex, "", Nothing, Nothing)
        Finally

        End Try

    End Sub
End Class
