''' <summary>
''' Works as a tab-driven switchboard. Each tab selection hides the whole set of 24 child forms,
''' places the one form tied to the chosen tab at a fixed offset from this window, and records in
''' the shared MasterMode whether work proceeds in "QC" or "P2K" mode. The 20 address boxes on
''' FormCDMA1X_Diag3Ptr are kept in the Visual Basic settings store. They are read back on every
''' visit to the Diag Memory tab and written out at the start of every later tab event, and
''' MemoryAddressesLoaded stops empty boxes from being saved before the first read. Two tabs first
''' run a loader guarded by a global flag. After any switch, running logging on the forms shown for
''' FTM SER and FTM EVDO is stopped, and focus goes back to the tab strip.
''' </summary>
Public Class FormCDMA1X_7500_Tab

    ' Set once the Diag Memory case has filled the address boxes from settings.
    Private MemoryAddressesLoaded As Boolean = False

    ''' <summary>
    ''' Wired to both Click and SelectedIndexChanged. A mouse click that changes the tab runs this
    ''' whole sequence twice, while clicking the tab that is already selected runs it once through
    ''' Click alone. The steps can be repeated: a second run saves what the first run reloaded and
    ''' shows the same form again. Order matters here: save the addresses, switch forms and mode,
    ''' stop logging, then refocus. An exception at any point skips every later step.
    ''' </summary>
    Public Sub TabMain_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabMain.Click, TabMain.SelectedIndexChanged
        Try
            ' Holds the caption of the selected tab. The Select Case below dispatches on this
            ' exact text, so renaming a tab page without changing the matching Case string leaves
            ' that tab with no form shown and no mode change.
            Dim MyTab As String = ""

            ' Saving comes before the switch so that going back to Diag Memory reloads the values
            ' just typed rather than older stored ones. If the order were reversed, the reload in
            ' that case would overwrite unsaved edits with the previous stored addresses.
            With FormCDMA1X_Diag3Ptr
                ' Until the Diag Memory case has run once, these boxes have never been filled from
                ' settings. Writing them out earlier would replace all 20 stored addresses with
                ' the designer contents of the boxes. Once set, the flag stays True for the life
                ' of this form, and the save then happens on every tab event, even ones that never
                ' touch the memory form.
                If MemoryAddressesLoaded Then
                ' Keys MEMORYADDRESS1 to MEMORYADDRESS20 in the RadioComm section Settings map one
                ' to one onto txtAddress1 to txtAddress20. The same pairs are read back in the
                ' Diag Memory case, so adding a box means adding a matching line in both places. A
                ' failing write jumps to the Catch and skips the tab switch entirely.
                SaveSetting("RadioComm", "Settings", "MEMORYADDRESS1", .txtAddress1.Text)
                SaveSetting("RadioComm", "Settings", "MEMORYADDRESS2", .txtAddress2.Text)
                SaveSetting("RadioComm", "Settings", "MEMORYADDRESS3", .txtAddress3.Text)
                SaveSetting("RadioComm", "Settings", "MEMORYADDRESS4", .txtAddress4.Text)
                SaveSetting("RadioComm", "Settings", "MEMORYADDRESS5", .txtAddress5.Text)
                SaveSetting("RadioComm", "Settings", "MEMORYADDRESS6", .txtAddress6.Text)
                SaveSetting("RadioComm", "Settings", "MEMORYADDRESS7", .txtAddress7.Text)
                SaveSetting("RadioComm", "Settings", "MEMORYADDRESS8", .txtAddress8.Text)
                SaveSetting("RadioComm", "Settings", "MEMORYADDRESS9", .txtAddress9.Text)
                SaveSetting("RadioComm", "Settings", "MEMORYADDRESS10", .txtAddress10.Text)
                SaveSetting("RadioComm", "Settings", "MEMORYADDRESS11", .txtAddress11.Text)
                SaveSetting("RadioComm", "Settings", "MEMORYADDRESS12", .txtAddress12.Text)
                SaveSetting("RadioComm", "Settings", "MEMORYADDRESS13", .txtAddress13.Text)
                SaveSetting("RadioComm", "Settings", "MEMORYADDRESS14", .txtAddress14.Text)
                SaveSetting("RadioComm", "Settings", "MEMORYADDRESS15", .txtAddress15.Text)
                SaveSetting("RadioComm", "Settings", "MEMORYADDRESS16", .txtAddress16.Text)
                SaveSetting("RadioComm", "Settings", "MEMORYADDRESS17", .txtAddress17.Text)
                SaveSetting("RadioComm", "Settings", "MEMORYADDRESS18", .txtAddress18.Text)
                SaveSetting("RadioComm", "Settings", "MEMORYADDRESS19", .txtAddress19.Text)
                SaveSetting("RadioComm", "Settings", "MEMORYADDRESS20", .txtAddress20.Text)
                End If
            End With

            ' sender is typed Object, so SelectedTab is resolved by late binding at run time. A
            ' sender without that member, or a tab control with no selected page, throws and lands
            ' in the Catch before any form has been hidden.
            MyTab = sender.SelectedTab.Text
            ' Every case follows one pattern: hide all 24 child forms (including the one about to
            ' be shown), move the target form, call Show, and set MasterMode. Hiding the full list
            ' rather than only the previous form means no record of which form was visible is
            ' needed. A caption that matches no case leaves every form and MasterMode as they
            ' were, though the logging checks after the Select still run.
            Select Case MyTab
                ' Shows FormCDMA1X_FTM1Ptr with QC mode; in this case the mode is assigned after
                ' Show.
                Case "FTM CDMA"
                    'Must Hide all other Forms
                    FormCDMA1X_P2K1Ptr.Hide()
                    ' The hide list covers P2K1 to P2K6, Diag1 to Diag4, the two test forms, the
                    ' eleven FTM forms and the updates form. A new child form has to be added to
                    ' this list in every case, or it stays visible when another tab is chosen.
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_P2K6Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()

                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    ' Placement is relative to this tab window: with the tab window at Top 100,
                    ' Left 50, the child lands at Top 128, Left 53. The offsets are recomputed on
                    ' every selection, so after the tab window is moved, choosing a tab again
                    ' brings the child along with it.
                    FormCDMA1X_FTM1Ptr.Top = FormCDMA1X_7500_TabPtr.Top + 28
                    FormCDMA1X_FTM1Ptr.Left = FormCDMA1X_7500_TabPtr.Left + 3
                    FormCDMA1X_FTM1Ptr.Show()

                    ' MasterMode is global state written by every matched case. It is P2K for the
                    ' six P2K tabs and Tests (P2K), and QC for all the others.
                    MasterMode = "QC"

                ' Shows FormCDMA1X_FTM2Ptr. Unlike the first case, the mode is assigned before the
                ' loader and before Show, so LoadNVDropDowns and anything run while the form
                ' appears already see QC.
                Case "FTM Common 1"
                    'Must Hide all other Forms
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_P2K6Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()

                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    MasterMode = "QC"

                    ' NV_Selections_Loaded is a global flag that this handler only reads and never
                    ' sets. The drop-downs are filled before FormCDMA1X_FTM2Ptr is shown. If the
                    ' flag is still False on a later visit, or on the second run of this handler
                    ' for one click, the loader runs again.
                    If NV_Selections_Loaded = False Then
                        'Load NV Drop Downs
                        Call LoadNVDropDowns()
                    End If

                    ' If LoadNVDropDowns throws, execution jumps to the Catch before these lines,
                    ' leaving every child form hidden and none shown.
                    FormCDMA1X_FTM2Ptr.Top = FormCDMA1X_7500_TabPtr.Top + 28
                    FormCDMA1X_FTM2Ptr.Left = FormCDMA1X_7500_TabPtr.Left + 3
                    FormCDMA1X_FTM2Ptr.Show()

                ' FTM GSM shows FormCDMA1X_FTM3Ptr, with QC mode set before the form is placed.
                Case "FTM GSM"
                    'Must Hide all other Forms
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_P2K6Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()

                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    MasterMode = "QC"

                    FormCDMA1X_FTM3Ptr.Top = FormCDMA1X_7500_TabPtr.Top + 28
                    FormCDMA1X_FTM3Ptr.Left = FormCDMA1X_7500_TabPtr.Left + 3
                    FormCDMA1X_FTM3Ptr.Show()
                ' The FTM Audio caption maps to FormCDMA1X_FTM20Ptr, not to a form numbered 4; the
                ' mode is set after Show.
                Case "FTM Audio"
                    'Must Hide all other Forms
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_P2K6Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()

                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_FTM20Ptr.Top = FormCDMA1X_7500_TabPtr.Top + 28
                    FormCDMA1X_FTM20Ptr.Left = FormCDMA1X_7500_TabPtr.Left + 3
                    FormCDMA1X_FTM20Ptr.Show()

                    MasterMode = "QC"

                ' FTM SER shows FormCDMA1X_FTM5Ptr, the same form whose Timer1 is checked after
                ' the Select. That check runs after Show, so choosing this tab while its logging
                ' is running turns the logging off, even though the form stays in view.
                Case "FTM SER"
                    'Must Hide all other Forms
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_P2K6Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()

                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    MasterMode = "QC"

                    FormCDMA1X_FTM5Ptr.Top = FormCDMA1X_7500_TabPtr.Top + 28
                    FormCDMA1X_FTM5Ptr.Left = FormCDMA1X_7500_TabPtr.Left + 3
                    FormCDMA1X_FTM5Ptr.Show()

                ' FTM EVDO shows FormCDMA1X_FTM6Ptr, the other form whose logging is stopped after
                ' every switch, including a switch to this same tab.
                Case "FTM EVDO"
                    'Must Hide all other Forms
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_P2K6Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()

                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    MasterMode = "QC"

                    ' ChiinvLookupLoaded, like the NV flag, is only read here. The lookup is
                    ' loaded before FormCDMA1X_FTM6Ptr is placed and shown, and a flag that stays
                    ' False means it loads again on the next visit.
                    If ChiinvLookupLoaded = False Then
                        Call LoadChiinvLookup()
                    End If

                    FormCDMA1X_FTM6Ptr.Top = FormCDMA1X_7500_TabPtr.Top + 28
                    FormCDMA1X_FTM6Ptr.Left = FormCDMA1X_7500_TabPtr.Left + 3
                    FormCDMA1X_FTM6Ptr.Show()

                ' FTM WLAN maps to FormCDMA1X_FTM7Ptr, with QC mode.
                Case "FTM WLAN"
                    'Must Hide all other Forms
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_P2K6Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()

                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    MasterMode = "QC"

                    FormCDMA1X_FTM7Ptr.Top = FormCDMA1X_7500_TabPtr.Top + 28
                    FormCDMA1X_FTM7Ptr.Left = FormCDMA1X_7500_TabPtr.Left + 3
                    FormCDMA1X_FTM7Ptr.Show()
                ' FTM Intelli maps to FormCDMA1X_FTM8Ptr, with QC mode.
                Case "FTM Intelli"
                    'Must Hide all other Forms
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_P2K6Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()

                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    MasterMode = "QC"

                    FormCDMA1X_FTM8Ptr.Top = FormCDMA1X_7500_TabPtr.Top + 28
                    FormCDMA1X_FTM8Ptr.Left = FormCDMA1X_7500_TabPtr.Left + 3
                    FormCDMA1X_FTM8Ptr.Show()
                ' FTM MediaFlo maps to FormCDMA1X_FTM9Ptr, while the NS variant below maps to
                ' FormCDMA1X_FTM15Ptr, so the two MediaFlo tabs use separate forms.
                Case "FTM MediaFlo"
                    'Must Hide all other Forms
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_P2K6Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()

                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    MasterMode = "QC"

                    FormCDMA1X_FTM9Ptr.Top = FormCDMA1X_7500_TabPtr.Top + 28
                    FormCDMA1X_FTM9Ptr.Left = FormCDMA1X_7500_TabPtr.Left + 3
                    FormCDMA1X_FTM9Ptr.Show()

                ' The caption differs from the previous case only by the trailing NS. Both strings
                ' are compared whole, so one never matches the other.
                Case "FTM MediaFlo NS"
                    'Must Hide all other Forms
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_P2K6Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()

                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    MasterMode = "QC"

                    FormCDMA1X_FTM15Ptr.Top = FormCDMA1X_7500_TabPtr.Top + 28
                    FormCDMA1X_FTM15Ptr.Left = FormCDMA1X_7500_TabPtr.Left + 3
                    FormCDMA1X_FTM15Ptr.Show()

                ' FTM BT maps to FormCDMA1X_FTM16Ptr, the last of the eleven FTM forms in the hide
                ' list.
                Case "FTM BT"
                    'Must Hide all other Forms
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_P2K6Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()

                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    MasterMode = "QC"

                    FormCDMA1X_FTM16Ptr.Top = FormCDMA1X_7500_TabPtr.Top + 28
                    FormCDMA1X_FTM16Ptr.Left = FormCDMA1X_7500_TabPtr.Left + 3
                    FormCDMA1X_FTM16Ptr.Show()
                ' The P2K cases differ from the FTM ones only in the target form and in setting
                ' MasterMode to P2K after Show. P2K 1 shows FormCDMA1X_P2K1Ptr.
                Case "P2K 1"
                    'Must Hide all other Forms
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_P2K6Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()

                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    ' P2K forms use the same 28 and 3 offsets as the FTM forms, so every child
                    ' occupies the same spot and only the one just shown is visible.
                    FormCDMA1X_P2K1Ptr.Top = FormCDMA1X_7500_TabPtr.Top + 28
                    FormCDMA1X_P2K1Ptr.Left = FormCDMA1X_7500_TabPtr.Left + 3
                    FormCDMA1X_P2K1Ptr.Show()

                    ' Moving from any QC tab to a P2K tab flips the shared mode here, and moving
                    ' back flips it again, so the mode follows the last tab whose caption matched
                    ' a case.
                    MasterMode = "P2K"
                Case "P2K 2"
                    'Must Hide all other Forms
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_P2K6Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()

                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_P2K2Ptr.Top = FormCDMA1X_7500_TabPtr.Top + 28
                    FormCDMA1X_P2K2Ptr.Left = FormCDMA1X_7500_TabPtr.Left + 3
                    FormCDMA1X_P2K2Ptr.Show()

                    MasterMode = "P2K"
                ' P2K 3 shows FormCDMA1X_P2K3Ptr and sets P2K mode after Show.
                Case "P2K 3"
                    'Must Hide all other Forms
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_P2K6Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()

                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_P2K3Ptr.Top = FormCDMA1X_7500_TabPtr.Top + 28
                    FormCDMA1X_P2K3Ptr.Left = FormCDMA1X_7500_TabPtr.Left + 3
                    FormCDMA1X_P2K3Ptr.Show()

                    MasterMode = "P2K"
                ' The P2K WLAN caption maps to FormCDMA1X_P2K4Ptr, and no case handles a caption
                ' of P2K 4. Renaming this tab therefore requires this Case string to change with
                ' it.
                Case "P2K WLAN"
                    'Must Hide all other Forms
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_P2K6Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()

                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_P2K4Ptr.Top = FormCDMA1X_7500_TabPtr.Top + 28
                    FormCDMA1X_P2K4Ptr.Left = FormCDMA1X_7500_TabPtr.Left + 3
                    FormCDMA1X_P2K4Ptr.Show()

                    MasterMode = "P2K"
                ' P2K 5 and P2K 6 map directly to the forms with the same numbers.
                Case "P2K 5"
                    'Must Hide all other Forms
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_P2K6Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()

                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_P2K5Ptr.Top = FormCDMA1X_7500_TabPtr.Top + 28
                    FormCDMA1X_P2K5Ptr.Left = FormCDMA1X_7500_TabPtr.Left + 3
                    FormCDMA1X_P2K5Ptr.Show()

                    MasterMode = "P2K"
                Case "P2K 6"
                    'Must Hide all other Forms
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_P2K6Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()

                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_P2K6Ptr.Top = FormCDMA1X_7500_TabPtr.Top + 28
                    FormCDMA1X_P2K6Ptr.Left = FormCDMA1X_7500_TabPtr.Left + 3
                    FormCDMA1X_P2K6Ptr.Show()

                    MasterMode = "P2K"
                ' Diag CDMA and Diag GSM show FormCDMA1X_Diag1Ptr and FormCDMA1X_Diag2Ptr. The
                ' Diag tabs set QC mode rather than a mode of their own.
                Case "Diag CDMA"
                    'Must Hide all other Forms
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_P2K6Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()

                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_Diag1Ptr.Top = FormCDMA1X_7500_TabPtr.Top + 28
                    FormCDMA1X_Diag1Ptr.Left = FormCDMA1X_7500_TabPtr.Left + 3
                    FormCDMA1X_Diag1Ptr.Show()

                    MasterMode = "QC"
                Case "Diag GSM"
                    'Must Hide all other Forms
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_P2K6Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()

                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_Diag2Ptr.Top = FormCDMA1X_7500_TabPtr.Top + 28
                    FormCDMA1X_Diag2Ptr.Left = FormCDMA1X_7500_TabPtr.Left + 3
                    FormCDMA1X_Diag2Ptr.Show()

                    MasterMode = "QC"
                ' Only this case reads the memory addresses back. FormCDMA1X_Diag3Ptr has just
                ' been hidden, so its boxes are filled before it reappears.
                Case "Diag Memory"
                    'Must Hide all other Forms
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_P2K6Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()

                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    ' GetSetting is called without a default, so a key that was never saved
                    ' returns an empty string and clears its box. Because the save at the top of
                    ' this handler has already run, once the flag is set these reads return the
                    ' current box contents. On the first visit they return whatever was stored
                    ' earlier.
                    With FormCDMA1X_Diag3Ptr
                        .txtAddress1.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS1")
                        .txtAddress2.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS2")
                        .txtAddress3.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS3")
                        .txtAddress4.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS4")
                        .txtAddress5.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS5")
                        .txtAddress6.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS6")
                        .txtAddress7.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS7")
                        .txtAddress8.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS8")
                        .txtAddress9.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS9")
                        .txtAddress10.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS10")
                        .txtAddress11.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS11")
                        .txtAddress12.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS12")
                        .txtAddress13.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS13")
                        .txtAddress14.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS14")
                        .txtAddress15.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS15")
                        .txtAddress16.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS16")
                        .txtAddress17.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS17")
                        .txtAddress18.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS18")
                        .txtAddress19.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS19")
                        .txtAddress20.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS20")
                        ' Set only after all 20 reads have succeeded. If any read throws, the flag
                        ' stays False and later tab events do not save the boxes, so partly filled
                        ' boxes never overwrite the stored values.
                        MemoryAddressesLoaded = True

                    End With


                    ' Placed and shown only after the boxes are filled, so the form never appears
                    ' with stale or blank addresses.
                    FormCDMA1X_Diag3Ptr.Top = FormCDMA1X_7500_TabPtr.Top + 28
                    FormCDMA1X_Diag3Ptr.Left = FormCDMA1X_7500_TabPtr.Left + 3
                    FormCDMA1X_Diag3Ptr.Show()

                    MasterMode = "QC"
                ' Diag MediaFlo shows FormCDMA1X_Diag4Ptr with QC mode.
                Case "Diag MediaFlo"
                    'Must Hide all other Forms
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_P2K6Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()

                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_Diag4Ptr.Top = FormCDMA1X_7500_TabPtr.Top + 28
                    FormCDMA1X_Diag4Ptr.Left = FormCDMA1X_7500_TabPtr.Left + 3
                    FormCDMA1X_Diag4Ptr.Show()

                    MasterMode = "QC"
                ' Tests (P2K) is the only P2K-mode tab without a number in its caption. It sets
                ' P2K mode after showing FormCDMA1X_P2K_Tests1Ptr.
                Case "Tests (P2K)"
                    'Must Hide all other Forms
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_P2K6Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()

                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_P2K_Tests1Ptr.Top = FormCDMA1X_7500_TabPtr.Top + 28
                    FormCDMA1X_P2K_Tests1Ptr.Left = FormCDMA1X_7500_TabPtr.Left + 3
                    FormCDMA1X_P2K_Tests1Ptr.Show()

                    MasterMode = "P2K"
                ' Tests (FTM) shows FormCDMA1X_FTM_Tests1Ptr with QC mode.
                Case "Tests (FTM)"
                    'Must Hide all other Forms
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_P2K6Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()

                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_FTM_Tests1Ptr.Top = FormCDMA1X_7500_TabPtr.Top + 28
                    FormCDMA1X_FTM_Tests1Ptr.Left = FormCDMA1X_7500_TabPtr.Left + 3
                    FormCDMA1X_FTM_Tests1Ptr.Show()

                    MasterMode = "QC"
                ' Updates shows FormRCUpdatesPtr and also sets QC mode, so visiting Updates after
                ' a P2K tab switches the mode back to QC.
                Case "Updates"
                    'Must Hide all other Forms
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_P2K6Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()

                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormRCUpdatesPtr.Top = FormCDMA1X_7500_TabPtr.Top + 28
                    FormRCUpdatesPtr.Left = FormCDMA1X_7500_TabPtr.Left + 3
                    FormRCUpdatesPtr.Show()

                    MasterMode = "QC"
            End Select

            ' Runs after every handler call, whether or not a case matched. The stop routine is
            ' called only while the form's Timer1 is enabled. It is called directly as an ordinary
            ' method, with this form as sender and a new EventArgs, so the same path as that
            ' form's own button is used.
            If FormCDMA1X_FTM5Ptr.Timer1.Enabled = True Then
                FormCDMA1X_FTM5Ptr.cmdDisableLogging_Click(Me, New System.EventArgs())
            End If

            ' Same check for FormCDMA1X_FTM6Ptr. The two checks are independent, so both forms can
            ' be stopped in a single call.
            If FormCDMA1X_FTM6Ptr.Timer1.Enabled = True Then
                FormCDMA1X_FTM6Ptr.cmdDisableLogging_Click(Me, New System.EventArgs())
            End If

            ' Returns keyboard focus to the tab strip after the child forms have been hidden and
            ' one of them has been shown.
            TabMain.Focus()

        Catch ex As Exception
            ' Any failure above ends the handler at that point, so a switch can be left partway
            ' done. For example, an error in a loader leaves all child forms hidden and none
            ' shown, and the logging checks do not run. ErrorHandler receives the exception along
            ' with an empty string and two Nothing arguments.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub
End Class
