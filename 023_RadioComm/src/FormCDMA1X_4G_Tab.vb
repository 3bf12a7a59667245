''' <summary>
''' Swaps the child form shown inside this tab form whenever a tab of TabMain is picked, so that one
''' of many separately created CDMA1X forms appears at a time. On each change the handler first
''' writes the twenty Diag Memory address boxes back to the RadioComm settings, but only once they
''' have been loaded. It then hides a fixed list of child forms, places the one that matches the tab
''' caption at an offset from this form, and shows it. It sets the global MasterMode to "P2K" for
''' the three P2K tabs and to "QC" for the other listed tabs, and loads lookup data before two of
''' the forms appear. It ends by stopping logging on FTM5 and FTM6 if their Timer1 runs, calling
''' UpdateCommModePostTabChange and moving focus, with MemoryAddressesLoaded as the only state the
''' class keeps itself.
''' </summary>
Public Class FormCDMA1X_4G_Tab

    ' Set once the Diag Memory case has filled the address boxes from settings.
    Private MemoryAddressesLoaded As Boolean = False

    ''' <summary>
    ''' Bound to both Click and SelectedIndexChanged of TabMain, so a mouse change of tab can run
    ''' the body twice in a row. The second run repeats the same save, hide, place, show and
    ''' MasterMode steps for the same tab.
    ''' </summary>
    Sub TabMain_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabMain.Click, TabMain.SelectedIndexChanged

        ' Every step, including the settings writes, sits in one Try, so a failure at any step
        ' skips all later ones. For example, if saving an address throws, no form is hidden or
        ' shown and MasterMode keeps its old value.
        Try

            ' Holds the caption of the selected tab. The Select Case compares it exactly, so the
            ' empty start value would match no case.
            Dim MyChoice As String = ""

            'No screens are merged, do not need to check to see
            'which command was hit, just branch on tab page text.            
            If MemoryAddressesLoaded Then
            ' Runs on every tab change once Diag Memory has been opened, whichever tab is being
            ' left, so edits in the address boxes persist. The guard stops boxes that were never
            ' filled from settings from writing their current text over stored values. Saving
            ' comes before the Select Case, so picking Diag Memory again reloads the values just
            ' saved rather than older ones.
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
            ' Key MEMORYADDRESSn always pairs with txtAddressn, for n from 1 to 20. The load in
            ' the Diag Memory case uses the same pairs, so a new box must be added in both places.
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS20", FormCDMA1X_Diag3Ptr.txtAddress20.Text)
            End If

            ' Late-bound: sender must expose SelectedTab, which TabMain does; any other sender
            ' throws here and lands in the Catch. The tab's caption text, not its index or name,
            ' decides the branch.
            MyChoice = sender.SelectedTab.Text

            ' Matching is on exact caption text. A renamed caption matches no Case, so nothing is
            ' hidden or shown and MasterMode keeps its old value, yet the logging checks,
            ' UpdateCommModePostTabChange and the focus step still run.
            Select Case MyChoice

                ' Each Case follows one pattern: hide the whole fixed list of child forms, place
                ' the chosen one relative to this tab form, show it and set MasterMode. Hiding all
                ' of them first leaves at most one listed child visible, even when the chosen form
                ' was already showing.
                Case "FTM CDMA"

                    ' The list also holds forms that no Case here shows, such as
                    ' FormCDMA1X_P2K1Ptr through FormCDMA1X_P2K4Ptr, FormCDMA1X_Diag2Ptr,
                    ' FormCDMA1X_P2K_Tests1Ptr and FormCDMA1X_FTM3Ptr. Hiding them means none of
                    ' them stays visible beside the new form.
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_4G_P2K1Ptr.Hide()
                    FormCDMA1X_4G_P2K2Ptr.Hide()
                    FormCDMA1X_4G_P2K3Ptr.Hide()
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
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()

                    ' FormRCUpdatesPtr falls outside the CDMA1X names, but the Updates case places
                    ' it at the same offset, so it is hidden along with them.
                    FormRCUpdatesPtr.Hide()

                    ' The chosen child is placed 28 down and 3 across from this tab form's own Top
                    ' and Left. With the tab form at Top 100 and Left 50, the child lands at Top
                    ' 128, Left 53. Every Case uses the same pair, so all children appear in one
                    ' spot.
                    FormCDMA1X_FTM1Ptr.Top = FormCDMA1X_4G_TabPtr.Top + 28
                    FormCDMA1X_FTM1Ptr.Left = FormCDMA1X_4G_TabPtr.Left + 3
                    FormCDMA1X_FTM1Ptr.Show()

                    ' MasterMode is not declared in this class. Every non-P2K tab sets it to "QC",
                    ' and UpdateCommModePostTabChange runs only after it has its new value.
                    MasterMode = "QC"

                Case "FTM Common 1"

                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_4G_P2K1Ptr.Hide()
                    FormCDMA1X_4G_P2K2Ptr.Hide()
                    FormCDMA1X_4G_P2K3Ptr.Hide()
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
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    ' Here MasterMode is set before the lookup load and the Show, while some Cases
                    ' set it last. Within this handler, either order leaves the same value in
                    ' place by the time UpdateCommModePostTabChange runs.
                    MasterMode = "QC"

                    'If lookups are not loaded, then load them
                    If NV_Selections_Loaded = False Then
                        ' Lookups load on demand, only while NV_Selections_Loaded is False, and
                        ' before FormCDMA1X_FTM2Ptr is shown, so the data is in place before the
                        ' form appears. This handler never sets the flag, so the load repeats on
                        ' each visit unless LoadNVDropDowns or other code sets it.
                        Call LoadNVDropDowns()
                    End If

                    FormCDMA1X_FTM2Ptr.Top = FormCDMA1X_4G_TabPtr.Top + 28
                    FormCDMA1X_FTM2Ptr.Left = FormCDMA1X_4G_TabPtr.Left + 3
                    FormCDMA1X_FTM2Ptr.Show()

                ' FTM Audio shows FormCDMA1X_FTM4Ptr. Tab captions and form numbers do not run in
                ' step, and FormCDMA1X_FTM3Ptr has no Case, so the mapping must be read from each
                ' Case.
                Case "FTM Audio"

                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_4G_P2K1Ptr.Hide()
                    FormCDMA1X_4G_P2K2Ptr.Hide()
                    FormCDMA1X_4G_P2K3Ptr.Hide()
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
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_FTM4Ptr.Top = FormCDMA1X_4G_TabPtr.Top + 28
                    FormCDMA1X_FTM4Ptr.Left = FormCDMA1X_4G_TabPtr.Left + 3
                    FormCDMA1X_FTM4Ptr.Show()

                    MasterMode = "QC"

                ' FTM SER shows FormCDMA1X_FTM5Ptr, one of the two forms whose Timer1 is checked
                ' after the Select Case. Its logging is therefore stopped on any tab pick, even
                ' when FTM SER itself is picked again.
                Case "FTM SER"

                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_4G_P2K1Ptr.Hide()
                    FormCDMA1X_4G_P2K2Ptr.Hide()
                    FormCDMA1X_4G_P2K3Ptr.Hide()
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
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    MasterMode = "QC"

                    FormCDMA1X_FTM5Ptr.Top = FormCDMA1X_4G_TabPtr.Top + 28
                    FormCDMA1X_FTM5Ptr.Left = FormCDMA1X_4G_TabPtr.Left + 3
                    FormCDMA1X_FTM5Ptr.Show()

                Case "FTM EVDO"

                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_4G_P2K1Ptr.Hide()
                    FormCDMA1X_4G_P2K2Ptr.Hide()
                    FormCDMA1X_4G_P2K3Ptr.Hide()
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
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    MasterMode = "QC"

                    'If lookups are not loaded, then load them
                    If ChiinvLookupLoaded = False Then
                        ' This is the same on-demand load as in FTM Common 1, keyed on
                        ' ChiinvLookupLoaded and done before FormCDMA1X_FTM6Ptr is shown. The flag
                        ' is not set in this handler either.
                        Call LoadChiinvLookup()
                    End If

                    FormCDMA1X_FTM6Ptr.Top = FormCDMA1X_4G_TabPtr.Top + 28
                    FormCDMA1X_FTM6Ptr.Left = FormCDMA1X_4G_TabPtr.Left + 3
                    FormCDMA1X_FTM6Ptr.Show()

                ' FTM Intelli maps to FormCDMA1X_FTM8Ptr, and FTM MediaFlo below maps to
                ' FormCDMA1X_FTM9Ptr.
                Case "FTM Intelli"

                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_4G_P2K1Ptr.Hide()
                    FormCDMA1X_4G_P2K2Ptr.Hide()
                    FormCDMA1X_4G_P2K3Ptr.Hide()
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
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    MasterMode = "QC"

                    FormCDMA1X_FTM8Ptr.Top = FormCDMA1X_4G_TabPtr.Top + 28
                    FormCDMA1X_FTM8Ptr.Left = FormCDMA1X_4G_TabPtr.Left + 3
                    FormCDMA1X_FTM8Ptr.Show()

                Case "FTM MediaFlo"

                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_4G_P2K1Ptr.Hide()
                    FormCDMA1X_4G_P2K2Ptr.Hide()
                    FormCDMA1X_4G_P2K3Ptr.Hide()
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
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    MasterMode = "QC"

                    FormCDMA1X_FTM9Ptr.Top = FormCDMA1X_4G_TabPtr.Top + 28
                    FormCDMA1X_FTM9Ptr.Left = FormCDMA1X_4G_TabPtr.Left + 3
                    FormCDMA1X_FTM9Ptr.Show()

                ' The P2K tabs show the FormCDMA1X_4G_P2K forms. The FormCDMA1X_P2K forms are only
                ' ever hidden in this handler.
                Case "P2K 1"

                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_4G_P2K1Ptr.Hide()
                    FormCDMA1X_4G_P2K2Ptr.Hide()
                    FormCDMA1X_4G_P2K3Ptr.Hide()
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
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_4G_P2K1Ptr.Top = FormCDMA1X_4G_TabPtr.Top + 28
                    FormCDMA1X_4G_P2K1Ptr.Left = FormCDMA1X_4G_TabPtr.Left + 3
                    FormCDMA1X_4G_P2K1Ptr.Show()

                    ' The three P2K tabs are the only Cases that set MasterMode to "P2K". Moving
                    ' from one of them to any other listed tab puts it back to "QC".
                    MasterMode = "P2K"

                Case "P2K 2"

                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_4G_P2K1Ptr.Hide()
                    FormCDMA1X_4G_P2K2Ptr.Hide()
                    FormCDMA1X_4G_P2K3Ptr.Hide()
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
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_4G_P2K2Ptr.Top = FormCDMA1X_4G_TabPtr.Top + 28
                    FormCDMA1X_4G_P2K2Ptr.Left = FormCDMA1X_4G_TabPtr.Left + 3
                    FormCDMA1X_4G_P2K2Ptr.Show()

                    MasterMode = "P2K"

                Case "P2K 3"

                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_4G_P2K1Ptr.Hide()
                    FormCDMA1X_4G_P2K2Ptr.Hide()
                    FormCDMA1X_4G_P2K3Ptr.Hide()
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
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_4G_P2K3Ptr.Top = FormCDMA1X_4G_TabPtr.Top + 28
                    FormCDMA1X_4G_P2K3Ptr.Left = FormCDMA1X_4G_TabPtr.Left + 3
                    FormCDMA1X_4G_P2K3Ptr.Show()

                    MasterMode = "P2K"

                ' Diag CDMA shows FormCDMA1X_Diag1Ptr, while Diag Memory and Diag MediaFlo use
                ' Diag3 and Diag4. FormCDMA1X_Diag2Ptr is only hidden.
                Case "Diag CDMA"


                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_4G_P2K1Ptr.Hide()
                    FormCDMA1X_4G_P2K2Ptr.Hide()
                    FormCDMA1X_4G_P2K3Ptr.Hide()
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
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_Diag1Ptr.Top = FormCDMA1X_4G_TabPtr.Top + 28
                    FormCDMA1X_Diag1Ptr.Left = FormCDMA1X_4G_TabPtr.Left + 3
                    FormCDMA1X_Diag1Ptr.Show()

                    MasterMode = "QC"

                Case "Diag Memory"

                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_4G_P2K1Ptr.Hide()
                    FormCDMA1X_4G_P2K2Ptr.Hide()
                    FormCDMA1X_4G_P2K3Ptr.Hide()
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
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    ' Each box is refilled from settings on every visit, not just the first, and a
                    ' missing key gives "". Because the save ran just before, typed edits come
                    ' back unchanged. Example: type an address in box 3 and go to Diag CDMA, which
                    ' saves it as MEMORYADDRESS3; coming back reads it into txtAddress3 again.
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
                    ' From here on every tab change saves the boxes. The flag is never reset in
                    ' this class, so saving goes on for the life of this form instance.
                    MemoryAddressesLoaded = True

                    ' The boxes are filled while the form is still hidden, so it appears with the
                    ' stored addresses already in place.
                    FormCDMA1X_Diag3Ptr.Top = FormCDMA1X_4G_TabPtr.Top + 28
                    FormCDMA1X_Diag3Ptr.Left = FormCDMA1X_4G_TabPtr.Left + 3
                    FormCDMA1X_Diag3Ptr.Show()

                    MasterMode = "QC"

                ' Diag MediaFlo follows the plain pattern with FormCDMA1X_Diag4Ptr. It has no
                ' settings load, unlike Diag Memory.
                Case "Diag MediaFlo"

                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()
                    FormCDMA1X_4G_P2K1Ptr.Hide()
                    FormCDMA1X_4G_P2K2Ptr.Hide()
                    FormCDMA1X_4G_P2K3Ptr.Hide()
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
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_Diag4Ptr.Top = FormCDMA1X_4G_TabPtr.Top + 28
                    FormCDMA1X_Diag4Ptr.Left = FormCDMA1X_4G_TabPtr.Left + 3
                    FormCDMA1X_Diag4Ptr.Show()

                    MasterMode = "QC"

                ' Tests (FTM) shows FormCDMA1X_FTM_Tests1Ptr. FormCDMA1X_P2K_Tests1Ptr has no Case
                ' here.
                Case "Tests (FTM)"

                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()

                    FormCDMA1X_4G_P2K1Ptr.Hide()
                    FormCDMA1X_4G_P2K2Ptr.Hide()
                    FormCDMA1X_4G_P2K3Ptr.Hide()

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

                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_FTM_Tests1Ptr.Top = FormCDMA1X_4G_TabPtr.Top + 28
                    FormCDMA1X_FTM_Tests1Ptr.Left = FormCDMA1X_4G_TabPtr.Left + 3
                    FormCDMA1X_FTM_Tests1Ptr.Show()

                    MasterMode = "QC"

                ' Updates lists the hides in a different order. The order does not matter, because
                ' every form is hidden before the one form is shown.
                Case "Updates"

                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_P2K4Ptr.Hide()

                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()

                    FormCDMA1X_4G_P2K1Ptr.Hide()
                    FormCDMA1X_4G_P2K2Ptr.Hide()
                    FormCDMA1X_4G_P2K3Ptr.Hide()

                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()

                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()

                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()

                    ' FormRCUpdatesPtr is hidden and then placed and shown again at once. It ends
                    ' up visible at the standard offset even if it was already showing somewhere
                    ' else.
                    FormRCUpdatesPtr.Hide()

                    FormRCUpdatesPtr.Top = FormCDMA1X_4G_TabPtr.Top + 28
                    FormRCUpdatesPtr.Left = FormCDMA1X_4G_TabPtr.Left + 3
                    FormRCUpdatesPtr.Show()

                    ' Updates also sets "QC". Among the listed tabs, MasterMode can therefore only
                    ' be "P2K" after a P2K tab.
                    MasterMode = "QC"

            End Select

            ' Checked after the new form is shown, whichever tab was picked. An enabled Timer1 is
            ' taken as the sign that logging is on, and the form's own button handler is called
            ' directly, with this form as sender and empty EventArgs, so the same steps run as
            ' from a click.
            If FormCDMA1X_FTM5Ptr.Timer1.Enabled = True Then
                Call FormCDMA1X_FTM5Ptr.cmdDisableLogging_Click(Me, New System.EventArgs())
            End If

            ' The same check applies to the FTM EVDO form. Example: logging runs on FTM EVDO and
            ' Diag CDMA is chosen, so FormCDMA1X_FTM6Ptr is hidden, its Timer1 is still enabled,
            ' and its disable handler runs. The two checks are independent, so both forms can be
            ' stopped in one pass.
            If FormCDMA1X_FTM6Ptr.Timer1.Enabled = True Then
                Call FormCDMA1X_FTM6Ptr.cmdDisableLogging_Click(Me, New System.EventArgs())
            End If

            ' Runs after MasterMode has its new value and after the logging checks, for every tab,
            ' including captions that match no Case.
            Call UpdateCommModePostTabChange()

            'Set focus to trigger leave for text changed on combo box losing leave
            'on some forms
            TabMain.Focus()

        Catch ex As Exception
            ' Any exception in the steps above ends here with empty and Nothing arguments. Forms
            ' hidden before the failure stay hidden, so no child may be visible afterwards.
            Call ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

End Class
