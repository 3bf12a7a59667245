' Switches which child form is shown inside the radio tool's tab window when the user picks a tab,
' and keeps the shared MasterMode in step with that choice. One handler reads the selected tab's
' caption and hides every child form it knows about. It then moves the one matching form to a
' fixed offset from this window and shows it. Next it sets MasterMode to "QC" or "P2K" and calls
' UpdateCommModePostTabChange. Twenty memory address boxes on the Diag Memory form round-trip
' through the per-user settings store: they are read in when that tab is chosen and written back
' on each later tab change. The MemoryAddressesLoaded flag orders those two steps so nothing is
' written before the boxes have been filled once.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
''' <summary>
''' Owns the tab strip that drives the child forms. The forms themselves, and this window's own
''' position, are reached through module-level references such as Form3G_1Ptr and Form3G_6280_TabPtr
''' rather than through fields of this class.
''' </summary>
Public Class Form3G_6280_Tab

    ' Set once the Diag Memory case has filled the address boxes from settings.
    Private MemoryAddressesLoaded As Boolean = False


    ''' <summary>
    ''' Runs for both a click on the tab strip and a change of selected index, so one user selection
    ''' can run it twice. Each run hides everything and shows the same form again, so the visible
    ''' result does not change, but the address save is repeated. The sender is used late-bound,
    ''' which Option Strict Off allows, and it must expose a SelectedTab member with a Text
    ''' property.
    ''' </summary>
    Public Sub TabMain_Click( _
                               ByVal sender As Object, _
                               ByVal e As System.EventArgs _
                               ) _
                               Handles TabMain.Click, TabMain.SelectedIndexChanged
        ' Any exception from the saves, the late-bound caption lookup or a form call jumps
        ' straight to the Catch. The remaining steps for that selection are then skipped,
        ' including the mode update and the focus call.
        Try
            Dim strRC As String
            strRC = ""

            'Save the current address text to GSM registry
            If MemoryAddressesLoaded Then
            ' Writes the twenty Diag Memory address boxes back to the RadioComm/Settings section
            ' before the switch, whichever tab is being left or entered. The flag holds this off
            ' until the boxes have first been filled from settings, so an early tab change cannot
            ' overwrite stored addresses with empty boxes. Key numbers match box numbers:
            ' txtAddress7 is stored under MEMORYADDRESS7.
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

            ' The caption text, not the tab index, picks the case, so a tab renamed in the
            ' designer without a matching Case label here shows nothing. A caption with no
            ' matching Case hides nothing, shows nothing and leaves MasterMode as it was, yet the
            ' mode update below still runs.
            strRC = sender.SelectedTab.Text

            ' Each Case repeats one pattern: hide all nineteen child forms, including the one
            ' about to be shown, so at most one of them is visible afterwards. It then places the
            ' chosen form at this window's Top + 28 and Left + 3, shows it and sets MasterMode.
            ' With this window at Top 100, Left 50, the child lands at Top 128, Left 53. A new
            ' child form has to be added to the hide list of every Case, or it stays visible when
            ' another tab is picked.
            Select Case strRC
                ' FTM Common 1 shows FormCDMA1X_FTM2 in QC mode and is the only tab that loads the
                ' NV drop-down lists.
                Case "FTM Common 1"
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

                    ' MasterMode is set before Show here, so anything the form runs while it is
                    ' being shown already sees QC.
                    MasterMode = "QC"

                    ' load nv selections
                    If Not NV_Selections_Loaded Then
                        ' Runs only while NV_Selections_Loaded is False, and before the form is
                        ' shown, so the lists are filled by the time it appears. Later visits skip
                        ' the load once the flag is True.
                        LoadNVDropDowns()
                    End If

                    ' The offset is taken from Form3G_6280_TabPtr and recomputed on every
                    ' selection, so the child follows this window if the window has moved since
                    ' the last switch.
                    FormCDMA1X_FTM2Ptr.Top = Form3G_6280_TabPtr.Top + 28
                    FormCDMA1X_FTM2Ptr.Left = Form3G_6280_TabPtr.Left + 3
                    FormCDMA1X_FTM2Ptr.Show()
                ' FTM GSM maps to FormCDMA1X_FTM3 and, like the tab above, sets MasterMode to QC
                ' before showing the form.
                Case "FTM GSM"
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
                    FormCDMA1X_FTM3Ptr.Top = Form3G_6280_TabPtr.Top + 28
                    FormCDMA1X_FTM3Ptr.Left = Form3G_6280_TabPtr.Left + 3
                    FormCDMA1X_FTM3Ptr.Show()
                ' FTM Audio maps to FormCDMA1X_FTM4, placed and shown the same way as the other
                ' FTM forms.
                Case "FTM Audio"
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

                    FormCDMA1X_FTM4Ptr.Top = Form3G_6280_TabPtr.Top + 28
                    FormCDMA1X_FTM4Ptr.Left = Form3G_6280_TabPtr.Left + 3
                    FormCDMA1X_FTM4Ptr.Show()
                    ' Unlike the FTM tabs around it, the mode is assigned after Show. Code the
                    ' form runs synchronously during Show therefore sees whatever mode the
                    ' previous tab left.
                    MasterMode = "QC"
                ' From here on, captions and form numbers stop lining up. FTM 10 shows FTM10, but
                ' FTM GSM BER shows FTM11, FTM WCDMA shows FTM12, FTM WCDMA BER shows FTM13, FTM
                ' Polar shows FTM14, FTM BT shows FTM16 and FTM AGPS shows FTM17.
                Case "FTM 10"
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

                    FormCDMA1X_FTM10Ptr.Top = Form3G_6280_TabPtr.Top + 28
                    FormCDMA1X_FTM10Ptr.Left = Form3G_6280_TabPtr.Left + 3
                    FormCDMA1X_FTM10Ptr.Show()
                ' FTM GSM BER shows FormCDMA1X_FTM11, with MasterMode set to QC before Show.
                Case "FTM GSM BER"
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

                    FormCDMA1X_FTM11Ptr.Top = Form3G_6280_TabPtr.Top + 28
                    FormCDMA1X_FTM11Ptr.Left = Form3G_6280_TabPtr.Left + 3
                    FormCDMA1X_FTM11Ptr.Show()

                ' FTM WCDMA shows FormCDMA1X_FTM12, again setting QC before Show.
                Case "FTM WCDMA"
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

                    FormCDMA1X_FTM12Ptr.Top = Form3G_6280_TabPtr.Top + 28
                    FormCDMA1X_FTM12Ptr.Left = Form3G_6280_TabPtr.Left + 3
                    FormCDMA1X_FTM12Ptr.Show()

                ' FTM WCDMA BER shows FormCDMA1X_FTM13 in QC mode.
                Case "FTM WCDMA BER"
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

                    FormCDMA1X_FTM13Ptr.Top = Form3G_6280_TabPtr.Top + 28
                    FormCDMA1X_FTM13Ptr.Left = Form3G_6280_TabPtr.Left + 3
                    FormCDMA1X_FTM13Ptr.Show()

                ' FTM Polar shows FormCDMA1X_FTM14 in QC mode.
                Case "FTM Polar"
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

                    FormCDMA1X_FTM14Ptr.Top = Form3G_6280_TabPtr.Top + 28
                    FormCDMA1X_FTM14Ptr.Left = Form3G_6280_TabPtr.Left + 3
                    FormCDMA1X_FTM14Ptr.Show()
                ' FTM BT shows FormCDMA1X_FTM16 in QC mode.
                Case "FTM BT"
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

                    FormCDMA1X_FTM16Ptr.Top = Form3G_6280_TabPtr.Top + 28
                    FormCDMA1X_FTM16Ptr.Left = Form3G_6280_TabPtr.Left + 3
                    FormCDMA1X_FTM16Ptr.Show()

                ' FTM AGPS shows FormCDMA1X_FTM17 in QC mode, the last of the FTM tabs.
                Case "FTM AGPS"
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

                    FormCDMA1X_FTM17Ptr.Top = Form3G_6280_TabPtr.Top + 28
                    FormCDMA1X_FTM17Ptr.Left = Form3G_6280_TabPtr.Left + 3
                    FormCDMA1X_FTM17Ptr.Show()

                ' The six 3G tabs are the only ones that switch MasterMode to P2K. Each shows the
                ' Form3G form with the same number and sets the mode after Show.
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
                    Form3G_1Ptr.Top = Form3G_6280_TabPtr.Top + 28
                    Form3G_1Ptr.Left = Form3G_6280_TabPtr.Left + 3
                    Form3G_1Ptr.Show()
                    ' Because this comes after Show, a switch from a QC tab leaves MasterMode at
                    ' QC while the 3G form is being shown and only becomes P2K afterwards.
                    ' UpdateCommModePostTabChange runs after this assignment either way.
                    MasterMode = "P2K"
                ' 3G 2 shows Form3G_2 and moves to P2K mode.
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
                    Form3G_2Ptr.Top = Form3G_6280_TabPtr.Top + 28
                    Form3G_2Ptr.Left = Form3G_6280_TabPtr.Left + 3
                    Form3G_2Ptr.Show()
                    MasterMode = "P2K"
                ' 3G 3 shows Form3G_3 and moves to P2K mode.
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
                    Form3G_3Ptr.Top = Form3G_6280_TabPtr.Top + 28
                    Form3G_3Ptr.Left = Form3G_6280_TabPtr.Left + 3
                    Form3G_3Ptr.Show()
                    MasterMode = "P2K"
                ' 3G 4 shows Form3G_4 and moves to P2K mode.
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
                    Form3G_4Ptr.Top = Form3G_6280_TabPtr.Top + 28
                    Form3G_4Ptr.Left = Form3G_6280_TabPtr.Left + 3
                    Form3G_4Ptr.Show()
                    MasterMode = "P2K"
                ' 3G 5 shows Form3G_5 and moves to P2K mode.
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
                    Form3G_5Ptr.Top = Form3G_6280_TabPtr.Top + 28
                    Form3G_5Ptr.Left = Form3G_6280_TabPtr.Left + 3
                    Form3G_5Ptr.Show()
                    MasterMode = "P2K"

                ' 3G 6 shows Form3G_6 and moves to P2K mode.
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
                    Form3G_6Ptr.Top = Form3G_6280_TabPtr.Top + 28
                    Form3G_6Ptr.Left = Form3G_6280_TabPtr.Left + 3
                    Form3G_6Ptr.Show()
                    MasterMode = "P2K"
                ' Diag GSM shows FormCDMA1X_Diag2 and returns MasterMode to QC, assigned after
                ' Show.
                Case "Diag GSM"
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

                    FormCDMA1X_Diag2Ptr.Top = Form3G_6280_TabPtr.Top + 28
                    FormCDMA1X_Diag2Ptr.Left = Form3G_6280_TabPtr.Left + 3
                    FormCDMA1X_Diag2Ptr.Show()
                    MasterMode = "QC"

                ' Diag Memory is the only case that reads from the settings store. When it is
                ' reached with the flag already True, the save at the top of this handler has just
                ' written the current boxes, so the reload below returns those same values.
                Case "Diag Memory"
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

                    ' Fills the twenty boxes from MEMORYADDRESS1 through MEMORYADDRESS20, using an
                    ' empty string for any key never saved, so the first run for a user shows
                    ' blank boxes. This happens while the form is still hidden.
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
                    ' From this point on, every tab change, including leaving this tab, saves the
                    ' boxes. Nothing in this class ever sets the flag back to False.
                    MemoryAddressesLoaded = True

                    ' The form is positioned and shown only after the boxes are filled, so it
                    ' appears with the stored addresses already in place.
                    FormCDMA1X_Diag3Ptr.Top = Form3G_6280_TabPtr.Top + 28
                    FormCDMA1X_Diag3Ptr.Left = Form3G_6280_TabPtr.Left + 3
                    FormCDMA1X_Diag3Ptr.Show()
                    MasterMode = "QC"

                ' Updates shows FormRCUpdates and sets MasterMode to QC, the same mode as the FTM
                ' and Diag tabs.
                Case "Updates"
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

                    ' Placed with the same offset as every other child form, so all tabs overlay
                    ' the same spot relative to this window.
                    FormRCUpdatesPtr.Top = Form3G_6280_TabPtr.Top + 28
                    FormRCUpdatesPtr.Left = Form3G_6280_TabPtr.Left + 3
                    FormRCUpdatesPtr.Show()
                    MasterMode = "QC"
            End Select

            ' Runs after every selection, matched or not, and after MasterMode has been assigned,
            ' so it sees the newly chosen tab's mode. Moving it above the Select would let it see
            ' the previous tab's mode instead.
            Call UpdateCommModePostTabChange()

            ' Returns focus to the tab control after a child form has been shown, so within this
            ' window the tab strip, not the newly shown form, holds the focus.
            TabMain.Focus()


        Catch ex As Exception
            ' Passes the exception on with an empty string and two Nothing arguments. When it
            ' returns, the handler ends and leaves the forms as they were at the failure point.
            ' For example, if a Show call threw, all nineteen child forms are left hidden.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub


End Class
