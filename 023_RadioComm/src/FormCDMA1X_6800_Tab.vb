''' <summary>
''' Switches which child form appears inside this tabbed window each time a TabMain tab is clicked
''' or selected, keyed on the tab's caption text. For each caption it recognises, the one handler
''' hides the whole set of child forms. It then places the matching form at a fixed offset from this
''' window, shows it, and sets MasterMode to "QC" or "P2K". The twenty memory address boxes on
''' FormCDMA1X_Diag3Ptr pass through the VB program settings under RadioComm/Settings: they are
''' loaded when Diag Memory is entered and written back on every later tab event, with
''' MemoryAddressesLoaded gating the writes. After the switch, logging on FormCDMA1X_FTM5Ptr and
''' FormCDMA1X_FTM6Ptr is stopped if running, UpdateCommModePostTabChange is called, and focus goes
''' back to the tab control.
''' </summary>
Public Class FormCDMA1X_6800_Tab

    ' Set once the Diag Memory case has filled the address boxes from settings.
    Private MemoryAddressesLoaded As Boolean = False

    ''' <summary>
    ''' Wired to both Click and SelectedIndexChanged, so one mouse click on a new tab can run this
    ''' body twice; each step tolerates repetition: hiding every form and then showing one gives the
    ''' same screen, the one-time loaders are flag-guarded, and the save-then-reload of memory
    ''' addresses returns the same text. The sender is read late-bound and must expose SelectedTab,
    ''' which holds for TabMain, the only control in the Handles clause.
    ''' </summary>
    Public Sub TabMain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabMain.Click, TabMain.SelectedIndexChanged
        '---------------------------------------------------------
        'If we left the diag tab or some other tab, save the settings
        'for the memory address, quantity and increment in case
        'we go back to the diag tab during the run.
        '---------------------------------------------------------
        Dim StrSelectedTabName As String
        ' Any exception below, such as a child form reference that is Nothing or a failing
        ' settings write, jumps straight to the Catch, so later steps in the same run are skipped,
        ' including showing the new form, stopping logging and refocusing the tabs.
        Try
            StrSelectedTabName = ""
            ' False until the Diag Memory case has run once, so before then no settings are
            ' written and boxes that were never loaded can't overwrite stored addresses. Once True
            ' it stays True in this code, so every later tab event, whichever tab is picked,
            ' rewrites all twenty keys.
            If MemoryAddressesLoaded Then
            ' Each box N is stored under key MEMORYADDRESSN in the current user's VB program
            ' settings for app RadioComm, section Settings; the text is saved exactly as typed,
            ' and an empty box stores an empty string.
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
            ' Running this save before the Select Case matters: if the chosen tab is Diag Memory
            ' again, its case reads these same keys back into the boxes, so saving first keeps the
            ' user's latest edits instead of restoring the values from the previous visit.
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS20", FormCDMA1X_Diag3Ptr.txtAddress20.Text)
            End If

            '--------------------------------------------
            'Get the text of the tab that was selected...
            '--------------------------------------------
            StrSelectedTabName = sender.SelectedTab.Text
            ' Captions must match these literal strings exactly; a caption not listed matches no
            ' case, so the visible form stays as it is and MasterMode keeps its old value, but the
            ' logging check, UpdateCommModePostTabChange and the focus call still run.
            Select Case StrSelectedTabName
                ' FTM CDMA shows FormCDMA1X_FTM1Ptr in QC mode. Every case starts by hiding all
                ' twenty-three child forms, including the one about to be shown, so whichever form
                ' the previous tab displayed disappears without this code tracking which one it
                ' was.
                Case "FTM CDMA"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    ' The updates form is hidden along with the radio forms because the Updates
                    ' tab shows it in the same place, so it would otherwise stay on top of the
                    ' newly chosen form.
                    FormRCUpdatesPtr.Hide()
                    ' Every case places its form at this window's Top + 28 and Left + 3; for
                    ' example, with FormCDMA1X_6800_TabPtr at Top 200, Left 100 the child goes to
                    ' Top 228, Left 103. The position comes from FormCDMA1X_6800_TabPtr rather
                    ' than Me, so it follows whatever window that reference holds.
                    FormCDMA1X_FTM1Ptr.Top = FormCDMA1X_6800_TabPtr.Top + 28
                    FormCDMA1X_FTM1Ptr.Left = FormCDMA1X_6800_TabPtr.Left + 3
                    ' Position is set before Show, so the form appears already in place instead of
                    ' moving after it becomes visible.
                    FormCDMA1X_FTM1Ptr.Show()
                    ' MasterMode is set here but not read anywhere in this handler before
                    ' UpdateCommModePostTabChange at the end, so setting it before or after Show,
                    ' as the cases variously do, gives the same result.
                    MasterMode = "QC"

                ' FTM Common 1 shows FormCDMA1X_FTM2Ptr in QC mode, after making sure the NV
                ' drop-downs are loaded.
                Case "FTM Common 1"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    MasterMode = "QC"
                    ' The NV drop-down lists are filled only while NV_Selections_Loaded is False,
                    ' and before the form is shown so the lists are ready when it appears; when
                    ' one click raises both events, the flag keeps the second run from loading
                    ' again, provided LoadNVDropDowns sets it.
                    If NV_Selections_Loaded = False Then
                        LoadNVDropDowns()
                    End If
                    FormCDMA1X_FTM2Ptr.Top = FormCDMA1X_6800_TabPtr.Top + 28
                    FormCDMA1X_FTM2Ptr.Left = FormCDMA1X_6800_TabPtr.Left + 3
                    FormCDMA1X_FTM2Ptr.Show()

                ' FTM GSM shows FormCDMA1X_FTM3Ptr in QC mode.
                Case "FTM GSM"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    MasterMode = "QC"
                    FormCDMA1X_FTM3Ptr.Top = FormCDMA1X_6800_TabPtr.Top + 28
                    FormCDMA1X_FTM3Ptr.Left = FormCDMA1X_6800_TabPtr.Left + 3
                    FormCDMA1X_FTM3Ptr.Show()

                ' FTM Audio shows FormCDMA1X_FTM4Ptr; here MasterMode is assigned after Show
                ' rather than before.
                Case "FTM Audio"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_FTM4Ptr.Top = FormCDMA1X_6800_TabPtr.Top + 28
                    FormCDMA1X_FTM4Ptr.Left = FormCDMA1X_6800_TabPtr.Left + 3
                    FormCDMA1X_FTM4Ptr.Show()
                    MasterMode = "QC"

                ' FTM SER shows FormCDMA1X_FTM5Ptr, whose Timer1 and cmdDisableLogging_Click are
                ' also used after the Select Case.
                Case "FTM SER"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    MasterMode = "QC"
                    FormCDMA1X_FTM5Ptr.Top = FormCDMA1X_6800_TabPtr.Top + 28
                    FormCDMA1X_FTM5Ptr.Left = FormCDMA1X_6800_TabPtr.Left + 3
                    FormCDMA1X_FTM5Ptr.Show()

                ' FTM EVDO shows FormCDMA1X_FTM6Ptr, the second form whose logging timer is
                ' checked after the Select Case.
                Case "FTM EVDO"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    MasterMode = "QC"
                    ' Same one-time pattern as the NV lists: LoadChiinvLookup runs only while
                    ' ChiinvLookupLoaded is False, and before the form becomes visible.
                    If ChiinvLookupLoaded = False Then
                        LoadChiinvLookup()
                    End If
                    FormCDMA1X_FTM6Ptr.Top = FormCDMA1X_6800_TabPtr.Top + 28
                    FormCDMA1X_FTM6Ptr.Left = FormCDMA1X_6800_TabPtr.Left + 3
                    FormCDMA1X_FTM6Ptr.Show()

                ' FTM WLAN shows FormCDMA1X_FTM7Ptr in QC mode.
                Case "FTM WLAN"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    MasterMode = "QC"
                    FormCDMA1X_FTM7Ptr.Top = FormCDMA1X_6800_TabPtr.Top + 28
                    FormCDMA1X_FTM7Ptr.Left = FormCDMA1X_6800_TabPtr.Left + 3
                    FormCDMA1X_FTM7Ptr.Show()

                ' FTM Intelli shows FormCDMA1X_FTM8Ptr in QC mode.
                Case "FTM Intelli"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    MasterMode = "QC"
                    FormCDMA1X_FTM8Ptr.Top = FormCDMA1X_6800_TabPtr.Top + 28
                    FormCDMA1X_FTM8Ptr.Left = FormCDMA1X_6800_TabPtr.Left + 3
                    FormCDMA1X_FTM8Ptr.Show()

                ' FTM MediaFlo shows FormCDMA1X_FTM9Ptr in QC mode.
                Case "FTM MediaFlo"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    MasterMode = "QC"
                    FormCDMA1X_FTM9Ptr.Top = FormCDMA1X_6800_TabPtr.Top + 28
                    FormCDMA1X_FTM9Ptr.Left = FormCDMA1X_6800_TabPtr.Left + 3
                    FormCDMA1X_FTM9Ptr.Show()

                ' FTM MediaFlo NS shows FormCDMA1X_FTM15Ptr; the form numbers jump from 9 to 15,
                ' so the caption-to-form pairing has to be read from each case, not inferred from
                ' tab order or numbering.
                Case "FTM MediaFlo NS"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    MasterMode = "QC"
                    FormCDMA1X_FTM15Ptr.Top = FormCDMA1X_6800_TabPtr.Top + 28
                    FormCDMA1X_FTM15Ptr.Left = FormCDMA1X_6800_TabPtr.Left + 3
                    FormCDMA1X_FTM15Ptr.Show()


                ' FTM BT shows FormCDMA1X_FTM16Ptr, the last FTM form, with QC set before it is
                ' positioned.
                Case "FTM BT"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    MasterMode = "QC"

                    FormCDMA1X_FTM16Ptr.Top = FormCDMA1X_6800_TabPtr.Top + 28
                    FormCDMA1X_FTM16Ptr.Left = FormCDMA1X_6800_TabPtr.Left + 3
                    FormCDMA1X_FTM16Ptr.Show()

                ' P2K 1 shows FormCDMA1X_P2K1Ptr and, unlike the FTM and Diag tabs, switches
                ' MasterMode to P2K, assigned after the form is shown.
                Case "P2K 1"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_P2K1Ptr.Top = FormCDMA1X_6800_TabPtr.Top + 28
                    FormCDMA1X_P2K1Ptr.Left = FormCDMA1X_6800_TabPtr.Left + 3
                    FormCDMA1X_P2K1Ptr.Show()

                    MasterMode = "P2K"


                ' P2K 2 shows FormCDMA1X_P2K2Ptr in P2K mode.
                Case "P2K 2"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_P2K2Ptr.Top = FormCDMA1X_6800_TabPtr.Top + 28
                    FormCDMA1X_P2K2Ptr.Left = FormCDMA1X_6800_TabPtr.Left + 3
                    FormCDMA1X_P2K2Ptr.Show()

                    MasterMode = "P2K"

                ' P2K 3 shows FormCDMA1X_P2K3Ptr in P2K mode.
                Case "P2K 3"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_P2K3Ptr.Top = FormCDMA1X_6800_TabPtr.Top + 28
                    FormCDMA1X_P2K3Ptr.Left = FormCDMA1X_6800_TabPtr.Left + 3
                    FormCDMA1X_P2K3Ptr.Show()

                    MasterMode = "P2K"

                ' The caption here is P2K WLAN but the form shown is FormCDMA1X_P2K4Ptr; renaming
                ' this tab means changing this string too, or the tab will fall through every case
                ' and show nothing new.
                Case "P2K WLAN"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_P2K4Ptr.Top = FormCDMA1X_6800_TabPtr.Top + 28
                    FormCDMA1X_P2K4Ptr.Left = FormCDMA1X_6800_TabPtr.Left + 3
                    FormCDMA1X_P2K4Ptr.Show()

                    MasterMode = "P2K"

                ' P2K 5 shows FormCDMA1X_P2K5Ptr in P2K mode.
                Case "P2K 5"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_P2K5Ptr.Top = FormCDMA1X_6800_TabPtr.Top + 28
                    FormCDMA1X_P2K5Ptr.Left = FormCDMA1X_6800_TabPtr.Left + 3
                    FormCDMA1X_P2K5Ptr.Show()

                    MasterMode = "P2K"

                ' Diag CDMA shows FormCDMA1X_Diag1Ptr; all four Diag tabs run in QC mode rather
                ' than a mode of their own.
                Case "Diag CDMA"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_Diag1Ptr.Top = FormCDMA1X_6800_TabPtr.Top + 28
                    FormCDMA1X_Diag1Ptr.Left = FormCDMA1X_6800_TabPtr.Left + 3
                    FormCDMA1X_Diag1Ptr.Show()

                    MasterMode = "QC"


                ' Diag GSM shows FormCDMA1X_Diag2Ptr in QC mode.
                Case "Diag GSM"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_Diag2Ptr.Top = FormCDMA1X_6800_TabPtr.Top + 28
                    FormCDMA1X_Diag2Ptr.Left = FormCDMA1X_6800_TabPtr.Left + 3
                    FormCDMA1X_Diag2Ptr.Show()

                    MasterMode = "QC"

                ' Diag Memory is the only case that fills a form's controls before showing it: it
                ' reloads all twenty address boxes of FormCDMA1X_Diag3Ptr from the settings on
                ' every visit, not only the first.
                Case "Diag Memory"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    ' GetSetting returns the given default, an empty string, when a key has never
                    ' been written, so on the very first visit every box comes up empty; on later
                    ' visits each box gets what the top of this handler saved moments earlier in
                    ' the same call.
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
                    ' Box N always pairs with key MEMORYADDRESSN in both this load and the save at
                    ' the top of the handler; adding a box means adding a matching line in both
                    ' places with the same number.
                    FormCDMA1X_Diag3Ptr.txtAddress20.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS20", "")
                    ' Set only after all twenty boxes are filled, so if a read throws part way the
                    ' flag stays False and the top of the handler won't write a half-loaded set
                    ' back. From here on, every tab event saves the boxes.
                    MemoryAddressesLoaded = True

                    ' Shown after loading, so the boxes already hold the stored addresses when the
                    ' form appears.
                    FormCDMA1X_Diag3Ptr.Top = FormCDMA1X_6800_TabPtr.Top + 28
                    FormCDMA1X_Diag3Ptr.Left = FormCDMA1X_6800_TabPtr.Left + 3
                    FormCDMA1X_Diag3Ptr.Show()

                    MasterMode = "QC"

                ' Diag MediaFlo shows FormCDMA1X_Diag4Ptr in QC mode.
                Case "Diag MediaFlo"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_Diag4Ptr.Top = FormCDMA1X_6800_TabPtr.Top + 28
                    FormCDMA1X_Diag4Ptr.Left = FormCDMA1X_6800_TabPtr.Left + 3
                    FormCDMA1X_Diag4Ptr.Show()

                    MasterMode = "QC"

                ' Tests (P2K) shows FormCDMA1X_P2K_Tests1Ptr and, like the P2K tabs, selects P2K
                ' mode.
                Case "Tests (P2K)"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_P2K_Tests1Ptr.Top = FormCDMA1X_6800_TabPtr.Top + 28
                    FormCDMA1X_P2K_Tests1Ptr.Left = FormCDMA1X_6800_TabPtr.Left + 3
                    FormCDMA1X_P2K_Tests1Ptr.Show()

                    MasterMode = "P2K"

                ' Tests (FTM) shows FormCDMA1X_FTM_Tests1Ptr in QC mode.
                Case "Tests (FTM)"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_FTM_Tests1Ptr.Top = FormCDMA1X_6800_TabPtr.Top + 28
                    FormCDMA1X_FTM_Tests1Ptr.Left = FormCDMA1X_6800_TabPtr.Left + 3
                    FormCDMA1X_FTM_Tests1Ptr.Show()

                    MasterMode = "QC"

                ' Updates shows FormRCUpdatesPtr at the same offset as the radio forms and sets QC
                ' mode.
                Case "Updates"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormRCUpdatesPtr.Top = FormCDMA1X_6800_TabPtr.Top + 28
                    FormRCUpdatesPtr.Left = FormCDMA1X_6800_TabPtr.Left + 3
                    FormRCUpdatesPtr.Show()

                    MasterMode = "QC"

            End Select

            ' This check runs whatever tab was chosen, including FTM SER itself, so any tab event
            ' stops a running FTM SER log; an enabled Timer1 is the only sign taken that logging
            ' is active. The form's own button handler is called directly, with this form as
            ' sender and empty event arguments, rather than repeating its steps here.
            If FormCDMA1X_FTM5Ptr.Timer1.Enabled = True Then
                FormCDMA1X_FTM5Ptr.cmdDisableLogging_Click(Me, New System.EventArgs())
            End If

            ' Same check for FormCDMA1X_FTM6Ptr; the two tests are independent, so if both timers
            ' are running both logs are stopped, FTM SER first.
            If FormCDMA1X_FTM6Ptr.Timer1.Enabled = True Then
                FormCDMA1X_FTM6Ptr.cmdDisableLogging_Click(Me, New System.EventArgs())
            End If

            ' Runs after the matched case has set MasterMode, so it sees the mode of the newly
            ' chosen tab; for an unmatched caption it sees the mode left by the previous tab.
            UpdateCommModePostTabChange()

            'Send focus to the tab control 
            Me.TabMain.Focus()
        Catch ex As Exception
            ' The exception goes to ErrorHandler with an empty string and two Nothing arguments,
            ' and nothing is rethrown here; a failure can leave the screen in the state it had
            ' reached, for example with every form hidden and none shown yet.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub


End Class
