''' <summary>
''' Keeps one panel form visible beneath the main tab strip, matching the selected tab, through a
''' single handler that runs on both the click and the index change of TabMain. Each run first
''' writes the twenty memory address boxes of the Diag Memory panel to user settings, once those
''' boxes have been filled. It then picks a case by tab caption, hides all seventeen panel forms,
''' places the chosen one at a fixed offset from the tab form and shows it. Each case also sets the
''' shared MasterMode to "QC" or "P2K", and two cases load lookup data once before showing.
''' Afterwards, logging on the FTM SER panel is stopped if its timer runs, the comm mode is updated
''' for the new tab and focus returns to the strip.
''' </summary>
Public Class FormCDMA1X_60x5_Tab

    ''' <summary>
    ''' Stays False until the Diag Memory case has loaded the twenty boxes from settings, and
    ''' nothing here sets it back. It gates the saves at the top of TabMain_Click. Before the first
    ''' load the boxes hold only their initial text, and saving that would overwrite the addresses
    ''' stored by an earlier session with whatever the boxes started with.
    ''' </summary>
    Private MemoryAddressesFilled As Boolean = False

    ''' <summary>
    ''' Wired to both Click and SelectedIndexChanged, so a single click that changes the tab can run
    ''' the body twice. Most steps give the same result when repeated: the saves write back what the
    ''' boxes hold, the hides and placement set the same values again, and the two lookup loads are
    ''' guarded by their flags. The sender is the tab control itself and is used late-bound.
    ''' </summary>
    Public Sub TabMain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabMain.Click, TabMain.SelectedIndexChanged
        Try
            ' The twenty memory address boxes are written to settings on every tab event, before
            ' the Select Case. That order matters for Diag Memory: its case reads the same keys
            ' back, so saving first keeps what was typed. The text is written as it stands, empty
            ' text included, once the Diag Memory case has filled the boxes from settings.
            Dim TabMainSelected As String = ""

            'Save edit screen selections.
            If MemoryAddressesFilled Then
            ' Keys MEMORYADDRESS1 to MEMORYADDRESS20 pair by number with txtAddress1 to
            ' txtAddress20, and the GetSetting lines in the Diag Memory case use the same pairs. A
            ' box that is added or renumbered must change both places, or its value will be saved
            ' under one key and read from another. SaveSetting stores each value per user under
            ' the RadioComm application and the Settings section.
            SaveSetting(AppName:="RadioComm", Section:="Settings", Key:="MEMORYADDRESS1", _
            setting:=FormCDMA1X_Diag3Ptr.txtAddress1.Text)

            SaveSetting(AppName:="RadioComm", Section:="Settings", Key:="MEMORYADDRESS2", _
            setting:=FormCDMA1X_Diag3Ptr.txtAddress2.Text)

            SaveSetting(AppName:="RadioComm", Section:="Settings", Key:="MEMORYADDRESS3", _
            setting:=FormCDMA1X_Diag3Ptr.txtAddress3.Text)

            SaveSetting(AppName:="RadioComm", Section:="Settings", Key:="MEMORYADDRESS4", _
            setting:=FormCDMA1X_Diag3Ptr.txtAddress4.Text)

            SaveSetting(AppName:="RadioComm", Section:="Settings", Key:="MEMORYADDRESS5", _
            setting:=FormCDMA1X_Diag3Ptr.txtAddress5.Text)

            SaveSetting(AppName:="RadioComm", Section:="Settings", Key:="MEMORYADDRESS6", _
            setting:=FormCDMA1X_Diag3Ptr.txtAddress6.Text)

            SaveSetting(AppName:="RadioComm", Section:="Settings", Key:="MEMORYADDRESS7", _
            setting:=FormCDMA1X_Diag3Ptr.txtAddress7.Text)

            SaveSetting(AppName:="RadioComm", Section:="Settings", Key:="MEMORYADDRESS8", _
            setting:=FormCDMA1X_Diag3Ptr.txtAddress8.Text)

            SaveSetting(AppName:="RadioComm", Section:="Settings", Key:="MEMORYADDRESS9", _
            setting:=FormCDMA1X_Diag3Ptr.txtAddress9.Text)

            ' Each save is a separate write, so an exception partway through leaves the earlier
            ' keys updated and the later ones unchanged, and the Catch below then skips the tab
            ' switch entirely.
            SaveSetting(AppName:="RadioComm", Section:="Settings", Key:="MEMORYADDRESS10", _
            setting:=FormCDMA1X_Diag3Ptr.txtAddress10.Text)

            SaveSetting(AppName:="RadioComm", Section:="Settings", Key:="MEMORYADDRESS11", _
            setting:=FormCDMA1X_Diag3Ptr.txtAddress11.Text)

            SaveSetting(AppName:="RadioComm", Section:="Settings", Key:="MEMORYADDRESS12", _
            setting:=FormCDMA1X_Diag3Ptr.txtAddress12.Text)

            SaveSetting(AppName:="RadioComm", Section:="Settings", Key:="MEMORYADDRESS13", _
            setting:=FormCDMA1X_Diag3Ptr.txtAddress13.Text)

            SaveSetting(AppName:="RadioComm", Section:="Settings", Key:="MEMORYADDRESS14", _
            setting:=FormCDMA1X_Diag3Ptr.txtAddress14.Text)

            SaveSetting(AppName:="RadioComm", Section:="Settings", Key:="MEMORYADDRESS15", _
            setting:=FormCDMA1X_Diag3Ptr.txtAddress15.Text)

            SaveSetting(AppName:="RadioComm", Section:="Settings", Key:="MEMORYADDRESS16", _
            setting:=FormCDMA1X_Diag3Ptr.txtAddress16.Text)

            SaveSetting(AppName:="RadioComm", Section:="Settings", Key:="MEMORYADDRESS17", _
            setting:=FormCDMA1X_Diag3Ptr.txtAddress17.Text)

            SaveSetting(AppName:="RadioComm", Section:="Settings", Key:="MEMORYADDRESS18", _
            setting:=FormCDMA1X_Diag3Ptr.txtAddress18.Text)

            SaveSetting(AppName:="RadioComm", Section:="Settings", Key:="MEMORYADDRESS19", _
            setting:=FormCDMA1X_Diag3Ptr.txtAddress19.Text)

            ' Last of the twenty pairs. Text typed in the boxes reaches settings at the next tab
            ' change of any kind, even while another panel is showing; edits made after the last
            ' tab change are not stored by this handler.
            SaveSetting(AppName:="RadioComm", Section:="Settings", Key:="MEMORYADDRESS20", _
            setting:=FormCDMA1X_Diag3Ptr.txtAddress20.Text)
            End If

            ' The caption, not the tab index, chooses the case, so changing a tab's text sends it
            ' past every case. No panel is hidden or shown and MasterMode keeps its old value, yet
            ' the saves above and the logging check, comm mode update and focus below still run.
            ' Because sender is typed Object, SelectedTab is resolved late-bound at run time.
            TabMainSelected = sender.SelectedTab.Text

            ' There is no Case Else, and each of the seventeen cases repeats the full hide list. A
            ' new panel form must therefore be added to the hide list in every case, or it stays
            ' visible beside the next panel.
            Select Case TabMainSelected
                ' Every case hides all seventeen panel forms, including the one it is about to
                ' show, instead of tracking which panel was up, so no record of the previous tab
                ' is needed. Hide and Show change only visibility, so a panel shown again keeps
                ' the contents it had.
                Case Is = "FTM CDMA"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    ' Position is read from the form behind FormCDMA1X_60x5_TabPtr on each change,
                    ' so the panel follows the tab form if it has moved. Example: with that form
                    ' at Top 100 and Left 50, the panel lands at Top 128 and Left 53. All
                    ' seventeen cases use the same 28 and 3 offsets.
                    FormCDMA1X_FTM1Ptr.Top = FormCDMA1X_60x5_TabPtr.Top + 28
                    FormCDMA1X_FTM1Ptr.Left = FormCDMA1X_60x5_TabPtr.Left + 3
                    ' Here MasterMode is set after Show, while several other cases set it before
                    ' Show. Any handler that runs as this form appears sees the mode left by the
                    ' previous tab.
                    FormCDMA1X_FTM1Ptr.Show()
                    'NOTE: Setting the Master Mode. 
                    MasterMode = "QC"

                ' Shows FTM2, not a form numbered after the caption. The caption-to-form pairs are
                ' FTM CDMA to FTM1, FTM Common 1 to FTM2, FTM Audio to FTM4, FTM SER to FTM5, FTM
                ' EVDO to FTM6, FTM Intelli to FTM8, FTM 10 to FTM10 and FTM BT to FTM16.
                Case Is = "FTM Common 1"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    'NOTE: Setting the Master Mode. 
                    MasterMode = "QC"

                    ' The NV drop-downs load on the first visit to this tab, before FTM2 is shown,
                    ' so its lists are filled when it appears. The guard relies on
                    ' NV_Selections_Loaded becoming True after a load; while it is False the lists
                    ' reload on every visit, including the second run from the paired event.
                    If NV_Selections_Loaded = False Then
                        Call LoadNVDropDowns()
                    End If

                    FormCDMA1X_FTM2Ptr.Top = FormCDMA1X_60x5_TabPtr.Top + 28
                    FormCDMA1X_FTM2Ptr.Left = FormCDMA1X_60x5_TabPtr.Left + 3
                    FormCDMA1X_FTM2Ptr.Show()

                ' Same pattern as FTM CDMA, with FTM4 and mode QC; the mode is set after Show here
                ' too.
                Case Is = "FTM Audio"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_FTM4Ptr.Top = FormCDMA1X_60x5_TabPtr.Top + 28
                    FormCDMA1X_FTM4Ptr.Left = FormCDMA1X_60x5_TabPtr.Left + 3
                    FormCDMA1X_FTM4Ptr.Show()
                    'NOTE: Setting the Master Mode. 
                    MasterMode = "QC"

                ' FTM5 is the panel whose Timer1 is checked after this Select Case. Selecting or
                ' re-clicking this tab while logging runs therefore still ends with logging
                ' stopped by the step below.
                Case Is = "FTM SER"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    'NOTE: Setting the Master Mode. 
                    MasterMode = "QC"

                    FormCDMA1X_FTM5Ptr.Top = FormCDMA1X_60x5_TabPtr.Top + 28
                    FormCDMA1X_FTM5Ptr.Left = FormCDMA1X_60x5_TabPtr.Left + 3
                    FormCDMA1X_FTM5Ptr.Show()


                ' ChiinvLookup loads once, on the first visit and before FTM6 is shown. As with
                ' the NV drop-downs, the guard depends on ChiinvLookupLoaded becoming True after
                ' the load, and while it is False every visit loads again.
                Case Is = "FTM EVDO"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    'NOTE: Setting the Master Mode. 
                    MasterMode = "QC"

                    If ChiinvLookupLoaded = False Then
                        Call LoadChiinvLookup()
                    End If

                    FormCDMA1X_FTM6Ptr.Top = FormCDMA1X_60x5_TabPtr.Top + 28
                    FormCDMA1X_FTM6Ptr.Left = FormCDMA1X_60x5_TabPtr.Left + 3
                    FormCDMA1X_FTM6Ptr.Show()

                Case Is = "FTM Intelli"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    'NOTE: Setting the Master Mode. 
                    MasterMode = "QC"

                    FormCDMA1X_FTM8Ptr.Top = FormCDMA1X_60x5_TabPtr.Top + 28
                    FormCDMA1X_FTM8Ptr.Left = FormCDMA1X_60x5_TabPtr.Left + 3
                    FormCDMA1X_FTM8Ptr.Show()

                ' Caption FTM 10 maps to FTM10, but FTM BT below maps to FTM16, so a caption
                ' number does not in general give the form number.
                Case Is = "FTM 10"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    'NOTE: Setting the Master Mode. 
                    MasterMode = "QC"

                    FormCDMA1X_FTM10Ptr.Top = FormCDMA1X_60x5_TabPtr.Top + 28
                    FormCDMA1X_FTM10Ptr.Left = FormCDMA1X_60x5_TabPtr.Left + 3
                    FormCDMA1X_FTM10Ptr.Show()

                Case Is = "FTM BT"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    'NOTE: Setting the Master Mode. 
                    MasterMode = "QC"

                    FormCDMA1X_FTM16Ptr.Top = FormCDMA1X_60x5_TabPtr.Top + 28
                    FormCDMA1X_FTM16Ptr.Left = FormCDMA1X_60x5_TabPtr.Left + 3
                    FormCDMA1X_FTM16Ptr.Show()

                ' The P2K cases, this one through P2K 5 plus Tests (P2K), are the five that set
                ' MasterMode to "P2K"; the other twelve set "QC". Each P2K case sets the mode
                ' after Show.
                Case Is = "P2K 1"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_P2K1Ptr.Top = FormCDMA1X_60x5_TabPtr.Top + 28
                    FormCDMA1X_P2K1Ptr.Left = FormCDMA1X_60x5_TabPtr.Left + 3
                    FormCDMA1X_P2K1Ptr.Show()
                    'NOTE: Setting the Master Mode. 
                    MasterMode = "P2K"

                Case Is = "P2K 2"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_P2K2Ptr.Top = FormCDMA1X_60x5_TabPtr.Top + 28
                    FormCDMA1X_P2K2Ptr.Left = FormCDMA1X_60x5_TabPtr.Left + 3
                    FormCDMA1X_P2K2Ptr.Show()
                    'NOTE: Setting the Master Mode. 
                    MasterMode = "P2K"

                Case Is = "P2K 3"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_P2K3Ptr.Top = FormCDMA1X_60x5_TabPtr.Top + 28
                    FormCDMA1X_P2K3Ptr.Left = FormCDMA1X_60x5_TabPtr.Left + 3
                    FormCDMA1X_P2K3Ptr.Show()
                    'NOTE: Setting the Master Mode. 
                    MasterMode = "P2K"

                Case Is = "P2K 5"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_P2K5Ptr.Top = FormCDMA1X_60x5_TabPtr.Top + 28
                    FormCDMA1X_P2K5Ptr.Left = FormCDMA1X_60x5_TabPtr.Left + 3
                    FormCDMA1X_P2K5Ptr.Show()
                    'NOTE: Setting the Master Mode. 
                    MasterMode = "P2K"

                ' Diag CDMA shows Diag1 and uses QC, like every Diag and FTM tab.
                Case Is = "Diag CDMA"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_Diag1Ptr.Top = FormCDMA1X_60x5_TabPtr.Top + 28
                    FormCDMA1X_Diag1Ptr.Left = FormCDMA1X_60x5_TabPtr.Left + 3
                    FormCDMA1X_Diag1Ptr.Show()
                    'NOTE: Setting the Master Mode. 
                    MasterMode = "QC"

                ' Diag3 is hidden by the list below before its boxes are refilled, so the reload
                ' happens while the panel is not visible and it appears already filled. On the
                ' very first visit the saves at the top were skipped, so this is where stored
                ' addresses first reach the boxes.
                Case Is = "Diag Memory"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    ' Once filled, the keys are written from these same boxes at the top of this
                    ' method, so a later reload returns the text the boxes already held. A key that does not
                    ' exist yields an empty box through the empty Default.
                    FormCDMA1X_Diag3Ptr.txtAddress1.Text = GetSetting(AppName:="RadioComm", Section:="Settings", _
                                                         Key:="MEMORYADDRESS1", Default:="")
                    FormCDMA1X_Diag3Ptr.txtAddress2.Text = GetSetting(AppName:="RadioComm", Section:="Settings", _
                                                         Key:="MEMORYADDRESS2", Default:="")
                    FormCDMA1X_Diag3Ptr.txtAddress3.Text = GetSetting(AppName:="RadioComm", Section:="Settings", _
                                                         Key:="MEMORYADDRESS3", Default:="")
                    FormCDMA1X_Diag3Ptr.txtAddress4.Text = GetSetting(AppName:="RadioComm", Section:="Settings", _
                                                         Key:="MEMORYADDRESS4", Default:="")
                    FormCDMA1X_Diag3Ptr.txtAddress5.Text = GetSetting(AppName:="RadioComm", Section:="Settings", _
                                                         Key:="MEMORYADDRESS5", Default:="")
                    FormCDMA1X_Diag3Ptr.txtAddress6.Text = GetSetting(AppName:="RadioComm", Section:="Settings", _
                                                         Key:="MEMORYADDRESS6", Default:="")
                    FormCDMA1X_Diag3Ptr.txtAddress7.Text = GetSetting(AppName:="RadioComm", Section:="Settings", _
                                                         Key:="MEMORYADDRESS7", Default:="")
                    FormCDMA1X_Diag3Ptr.txtAddress8.Text = GetSetting(AppName:="RadioComm", Section:="Settings", _
                                                         Key:="MEMORYADDRESS8", Default:="")
                    FormCDMA1X_Diag3Ptr.txtAddress9.Text = GetSetting(AppName:="RadioComm", Section:="Settings", _
                                                         Key:="MEMORYADDRESS9", Default:="")
                    FormCDMA1X_Diag3Ptr.txtAddress10.Text = GetSetting(AppName:="RadioComm", Section:="Settings", _
                                                         Key:="MEMORYADDRESS10", Default:="")
                    FormCDMA1X_Diag3Ptr.txtAddress11.Text = GetSetting(AppName:="RadioComm", Section:="Settings", _
                                                         Key:="MEMORYADDRESS11", Default:="")
                    FormCDMA1X_Diag3Ptr.txtAddress12.Text = GetSetting(AppName:="RadioComm", Section:="Settings", _
                                                         Key:="MEMORYADDRESS12", Default:="")
                    FormCDMA1X_Diag3Ptr.txtAddress13.Text = GetSetting(AppName:="RadioComm", Section:="Settings", _
                                                         Key:="MEMORYADDRESS13", Default:="")
                    FormCDMA1X_Diag3Ptr.txtAddress14.Text = GetSetting(AppName:="RadioComm", Section:="Settings", _
                                                         Key:="MEMORYADDRESS14", Default:="")
                    FormCDMA1X_Diag3Ptr.txtAddress15.Text = GetSetting(AppName:="RadioComm", Section:="Settings", _
                                                         Key:="MEMORYADDRESS15", Default:="")
                    FormCDMA1X_Diag3Ptr.txtAddress16.Text = GetSetting(AppName:="RadioComm", Section:="Settings", _
                                                         Key:="MEMORYADDRESS16", Default:="")
                    FormCDMA1X_Diag3Ptr.txtAddress17.Text = GetSetting(AppName:="RadioComm", Section:="Settings", _
                                                         Key:="MEMORYADDRESS17", Default:="")
                    FormCDMA1X_Diag3Ptr.txtAddress18.Text = GetSetting(AppName:="RadioComm", Section:="Settings", _
                                                         Key:="MEMORYADDRESS18", Default:="")
                    FormCDMA1X_Diag3Ptr.txtAddress19.Text = GetSetting(AppName:="RadioComm", Section:="Settings", _
                                                         Key:="MEMORYADDRESS19", Default:="")
                    FormCDMA1X_Diag3Ptr.txtAddress20.Text = GetSetting(AppName:="RadioComm", Section:="Settings", _
                                                         Key:="MEMORYADDRESS20", Default:="")
                    ' Set only after all twenty boxes are filled. If any GetSetting call throws,
                    ' the flag stays False, later tab events keep skipping the saves, and the
                    ' Catch reports the error before Diag3 is shown.
                    MemoryAddressesFilled = True

                    FormCDMA1X_Diag3Ptr.Top = FormCDMA1X_60x5_TabPtr.Top + 28
                    FormCDMA1X_Diag3Ptr.Left = FormCDMA1X_60x5_TabPtr.Left + 3
                    FormCDMA1X_Diag3Ptr.Show()
                    'NOTE: Setting the Master Mode. 
                    MasterMode = "QC"

                ' Tests (P2K) shows P2K_Tests1 and is the fifth case that sets "P2K".
                Case Is = "Tests (P2K)"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_P2K_Tests1Ptr.Top = FormCDMA1X_60x5_TabPtr.Top + 28
                    FormCDMA1X_P2K_Tests1Ptr.Left = FormCDMA1X_60x5_TabPtr.Left + 3
                    FormCDMA1X_P2K_Tests1Ptr.Show()
                    'NOTE: Setting the Master Mode. 
                    MasterMode = "P2K"

                ' Tests (FTM) shows FTM_Tests1 under QC.
                Case Is = "Tests (FTM)"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_FTM_Tests1Ptr.Top = FormCDMA1X_60x5_TabPtr.Top + 28
                    FormCDMA1X_FTM_Tests1Ptr.Left = FormCDMA1X_60x5_TabPtr.Left + 3
                    FormCDMA1X_FTM_Tests1Ptr.Show()
                    'NOTE: Setting the Master Mode. 
                    MasterMode = "QC"

                ' Updates shows FormRCUpdatesPtr, the only panel without the CDMA1X prefix, at the
                ' same offsets; MasterMode is still set to QC.
                Case Is = "Updates"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K5Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormRCUpdatesPtr.Top = FormCDMA1X_60x5_TabPtr.Top + 28
                    FormRCUpdatesPtr.Left = FormCDMA1X_60x5_TabPtr.Left + 3
                    FormRCUpdatesPtr.Show()
                    'NOTE: Setting the Master Mode. 
                    MasterMode = "QC"
            End Select

            'Check if logging is enabled.  If it is, disable it.
            If FormCDMA1X_FTM5Ptr.Timer1.Enabled = True Then
                ' Calls the button's Click handler directly, with this form as sender and an empty
                ' EventArgs, so logging stops by the same steps as a user click. The check follows
                ' the panel switch, so the new panel is already shown and FTM5 already hidden when
                ' logging stops, whichever tab was chosen, FTM SER included.
                FormCDMA1X_FTM5Ptr.cmdDisableLogging_Click(Me, New System.EventArgs())
            End If

            ' Runs after MasterMode has been set, so it sees the mode of the new tab. For a
            ' caption that matched no case, it sees the mode left by the previous tab.
            Call UpdateCommModePostTabChange()

            ' Returns focus to the tab strip after a panel form has been shown, so keyboard input
            ' goes to the tabs rather than to the newly shown form.
            TabMain.Focus()

        Catch ex As Exception
            ' Any exception ends the run at the failing step. A failed save skips the panel
            ' switch, the logging check and the comm mode update, while a failure inside a case
            ' after the hides, such as in a lookup load, can leave no panel visible. The error is
            ' reported and not rethrown, so the tab strip still shows the new tab.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
