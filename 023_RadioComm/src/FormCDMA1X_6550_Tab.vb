''' <summary>
''' Switches a single visible child form under a tab strip. Each TabMain click hides all eleven
''' child forms, places the one that matches the selected tab's caption at a fixed offset from this
''' form, shows it, and sets the shared MasterMode to "QC" or "P2K". The twenty memory-address boxes
''' on the Diag 3 form are read from the per-user settings store when that tab opens. Once they have
''' been read, they are written back at the start of every later click, so stored addresses are not
''' replaced by boxes that were never filled. The FTM 2 and FTM 5 tabs load lookup data only while
''' their flags show it is not yet loaded, and the header is refreshed after every click.
''' </summary>
Public Class FormCDMA1X_6550_Tab

    ' Set once the Diag Memory case has filled the address boxes from settings.
    Private MemoryAddressesLoaded As Boolean = False

    ''' <summary>
    ''' The sender is used late-bound as the tab control, since it is typed Object and only its
    ''' SelectedTab.Text is read. This needs Option Strict Off, and it fails at run time if the
    ''' handler is wired to a control without SelectedTab.
    ''' </summary>
    Sub TabMain_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabMain.Click

        If MemoryAddressesLoaded Then
        ' Key names MEMORYADDRESS1 to MEMORYADDRESS20 under application "RadioComm" and section
        ' "Settings" must stay identical to the GetSetting keys in the Diag 3 case, or saved
        ' addresses will not reappear.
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

        ' Keeps the mode that was in force before this click. If the selected caption matches no
        ' case, or the tab is "RadioComm Updates", MasterMode is left untouched and equals this
        ' value afterwards.
        OldMasterMode = MasterMode

        ' Captions are compared as exact string literals. A renamed tab falls through every case:
        ' nothing is hidden, nothing is shown and MasterMode stays as it was, but Update1XHeader
        ' still runs.
        Select Case sender.SelectedTab.Text


            Case "FTM 1"

                ' Each case hides the same eleven forms, including the one it is about to show.
                ' Only the chosen form is visible afterwards, whichever form was showing before. A
                ' new child form has to be added to this list in every case.
                FormCDMA1X_P2K1Ptr.Hide()
                FormCDMA1X_P2K2Ptr.Hide()
                FormCDMA1X_Diag1Ptr.Hide()
                FormCDMA1X_Diag3Ptr.Hide()
                FormCDMA1X_P2K_Tests1Ptr.Hide()
                FormCDMA1X_FTM_Tests1Ptr.Hide()
                FormCDMA1X_FTM1Ptr.Hide()
                FormCDMA1X_FTM2Ptr.Hide()
                FormCDMA1X_FTM4Ptr.Hide()
                FormCDMA1X_FTM5Ptr.Hide()
                FormRCUpdatesPtr.Hide()


                ' The child is placed 28 units below and 3 units right of the tab form's top-left
                ' corner. For example, a tab form at Top 100 and Left 200 puts the child at Top
                ' 128 and Left 203, over the area below the tab strip.
                FormCDMA1X_FTM1Ptr.Top = FormCDMA1X_6550_TabPtr.Top + 28
                FormCDMA1X_FTM1Ptr.Left = FormCDMA1X_6550_TabPtr.Left + 3


                FormCDMA1X_FTM1Ptr.Show()
                ' The FTM, Diag and Tests (FTM) tabs select "QC", and the P2K tabs select "P2K".
                ' Here the mode is assigned after Show, as in the P2K cases. FTM 2 and FTM 4
                ' assign it before positioning.
                MasterMode = "QC"

            Case "FTM 2"
                FormCDMA1X_P2K1Ptr.Hide()
                FormCDMA1X_P2K2Ptr.Hide()
                FormCDMA1X_Diag1Ptr.Hide()
                FormCDMA1X_Diag3Ptr.Hide()
                FormCDMA1X_P2K_Tests1Ptr.Hide()
                FormCDMA1X_FTM_Tests1Ptr.Hide()
                FormCDMA1X_FTM1Ptr.Hide()
                FormCDMA1X_FTM2Ptr.Hide()
                FormCDMA1X_FTM4Ptr.Hide()
                FormCDMA1X_FTM5Ptr.Hide()
                FormRCUpdatesPtr.Hide()
                MasterMode = "QC"

                ' The drop-downs are loaded only while NV_Selections_Loaded is False. This handler
                ' only reads the flag and never sets it, so whether the load happens once depends
                ' on LoadNVDropDowns or other code setting it.
                If NV_Selections_Loaded = False Then
                    LoadNVDropDowns()
                End If


                FormCDMA1X_FTM2Ptr.Top = FormCDMA1X_6550_TabPtr.Top + 28
                FormCDMA1X_FTM2Ptr.Left = FormCDMA1X_6550_TabPtr.Left + 3


                FormCDMA1X_FTM2Ptr.Show()

            Case "FTM 4"
                FormCDMA1X_P2K1Ptr.Hide()
                FormCDMA1X_P2K2Ptr.Hide()
                FormCDMA1X_Diag1Ptr.Hide()
                FormCDMA1X_Diag3Ptr.Hide()
                FormCDMA1X_P2K_Tests1Ptr.Hide()
                FormCDMA1X_FTM_Tests1Ptr.Hide()
                FormCDMA1X_FTM1Ptr.Hide()
                FormCDMA1X_FTM2Ptr.Hide()
                FormCDMA1X_FTM4Ptr.Hide()
                FormCDMA1X_FTM5Ptr.Hide()
                FormRCUpdatesPtr.Hide()
                MasterMode = "QC"

                ' This uses the same 28 and 3 offsets as every other tab, so all child forms share
                ' one screen position relative to the tab form.
                FormCDMA1X_FTM4Ptr.Top = FormCDMA1X_6550_TabPtr.Top + 28
                FormCDMA1X_FTM4Ptr.Left = FormCDMA1X_6550_TabPtr.Left + 3

                FormCDMA1X_FTM4Ptr.Show()

            Case "FTM 5"

                FormCDMA1X_P2K1Ptr.Hide()
                FormCDMA1X_P2K2Ptr.Hide()
                FormCDMA1X_Diag1Ptr.Hide()
                FormCDMA1X_Diag3Ptr.Hide()
                FormCDMA1X_P2K_Tests1Ptr.Hide()
                FormCDMA1X_FTM_Tests1Ptr.Hide()
                FormCDMA1X_FTM1Ptr.Hide()
                FormCDMA1X_FTM2Ptr.Hide()
                FormCDMA1X_FTM4Ptr.Hide()
                FormCDMA1X_FTM5Ptr.Hide()
                FormRCUpdatesPtr.Hide()
                MasterMode = "QC"

                ' This is the same lazy pattern as FTM 2. LoadChiinvLookup runs while
                ' ChiinvLookupLoaded is False, and this handler never changes that flag.
                If ChiinvLookupLoaded = False Then
                    LoadChiinvLookup()
                End If

                FormCDMA1X_FTM5Ptr.Top = FormCDMA1X_6550_TabPtr.Top + 28
                FormCDMA1X_FTM5Ptr.Left = FormCDMA1X_6550_TabPtr.Left + 3

                FormCDMA1X_FTM5Ptr.Show()

            Case "P2K 1"
                FormCDMA1X_P2K1Ptr.Hide()
                FormCDMA1X_P2K2Ptr.Hide()
                FormCDMA1X_Diag1Ptr.Hide()
                FormCDMA1X_Diag3Ptr.Hide()
                FormCDMA1X_P2K_Tests1Ptr.Hide()
                FormCDMA1X_FTM_Tests1Ptr.Hide()
                FormCDMA1X_FTM1Ptr.Hide()
                FormCDMA1X_FTM2Ptr.Hide()
                FormCDMA1X_FTM4Ptr.Hide()
                FormCDMA1X_FTM5Ptr.Hide()
                FormRCUpdatesPtr.Hide()
                ' The P2K tabs position and show their form before setting MasterMode to "P2K", so
                ' the mode changes only after Show returns.
                FormCDMA1X_P2K1Ptr.Top = FormCDMA1X_6550_TabPtr.Top + 28
                FormCDMA1X_P2K1Ptr.Left = FormCDMA1X_6550_TabPtr.Left + 3
                FormCDMA1X_P2K1Ptr.Show()
                MasterMode = "P2K"

            Case "P2K 2"
                FormCDMA1X_P2K1Ptr.Hide()
                FormCDMA1X_P2K2Ptr.Hide()
                FormCDMA1X_Diag1Ptr.Hide()
                FormCDMA1X_Diag3Ptr.Hide()
                FormCDMA1X_P2K_Tests1Ptr.Hide()
                FormCDMA1X_FTM_Tests1Ptr.Hide()
                FormCDMA1X_FTM1Ptr.Hide()
                FormCDMA1X_FTM2Ptr.Hide()
                FormCDMA1X_FTM4Ptr.Hide()
                FormCDMA1X_FTM5Ptr.Hide()
                FormRCUpdatesPtr.Hide()
                FormCDMA1X_P2K2Ptr.Top = FormCDMA1X_6550_TabPtr.Top + 28
                FormCDMA1X_P2K2Ptr.Left = FormCDMA1X_6550_TabPtr.Left + 3
                FormCDMA1X_P2K2Ptr.Show()
                MasterMode = "P2K"

            Case "Diag 1"
                FormCDMA1X_P2K1Ptr.Hide()
                FormCDMA1X_P2K2Ptr.Hide()
                FormCDMA1X_Diag1Ptr.Hide()
                FormCDMA1X_Diag3Ptr.Hide()
                FormCDMA1X_P2K_Tests1Ptr.Hide()
                FormCDMA1X_FTM_Tests1Ptr.Hide()
                FormCDMA1X_FTM1Ptr.Hide()
                FormCDMA1X_FTM2Ptr.Hide()
                FormCDMA1X_FTM4Ptr.Hide()
                FormCDMA1X_FTM5Ptr.Hide()
                FormRCUpdatesPtr.Hide()
                FormCDMA1X_Diag1Ptr.Top = FormCDMA1X_6550_TabPtr.Top + 28
                FormCDMA1X_Diag1Ptr.Left = FormCDMA1X_6550_TabPtr.Left + 3
                FormCDMA1X_Diag1Ptr.Show()
                MasterMode = "QC"

            Case "Diag 3"
                FormCDMA1X_P2K1Ptr.Hide()
                FormCDMA1X_P2K2Ptr.Hide()
                FormCDMA1X_Diag1Ptr.Hide()
                FormCDMA1X_Diag3Ptr.Hide()
                FormCDMA1X_P2K_Tests1Ptr.Hide()
                FormCDMA1X_FTM_Tests1Ptr.Hide()
                FormCDMA1X_FTM1Ptr.Hide()
                FormCDMA1X_FTM2Ptr.Hide()
                FormCDMA1X_FTM4Ptr.Hide()
                FormCDMA1X_FTM5Ptr.Hide()
                FormRCUpdatesPtr.Hide()
                ' Each visit reloads all twenty boxes from settings. A missing key gives the
                ' default "", so an address that was never saved shows as an empty box instead of
                ' raising an error.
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
                MemoryAddressesLoaded = True
                FormCDMA1X_Diag3Ptr.Top = FormCDMA1X_6550_TabPtr.Top + 28
                FormCDMA1X_Diag3Ptr.Left = FormCDMA1X_6550_TabPtr.Left + 3
                FormCDMA1X_Diag3Ptr.Show()
                MasterMode = "QC"

            Case "Tests (P2K)"
                FormCDMA1X_P2K1Ptr.Hide()
                FormCDMA1X_P2K2Ptr.Hide()
                FormCDMA1X_Diag1Ptr.Hide()
                FormCDMA1X_Diag3Ptr.Hide()
                FormCDMA1X_P2K_Tests1Ptr.Hide()
                FormCDMA1X_FTM_Tests1Ptr.Hide()
                FormCDMA1X_FTM1Ptr.Hide()
                FormCDMA1X_FTM2Ptr.Hide()
                FormCDMA1X_FTM4Ptr.Hide()
                FormCDMA1X_FTM5Ptr.Hide()
                FormRCUpdatesPtr.Hide()


                ' The P2K tests form uses the shared offsets. Its case then selects "P2K", which
                ' makes it the third tab to do so, after P2K 1 and P2K 2.
                FormCDMA1X_P2K_Tests1Ptr.Top = FormCDMA1X_6550_TabPtr.Top + 28
                FormCDMA1X_P2K_Tests1Ptr.Left = FormCDMA1X_6550_TabPtr.Left + 3

                FormCDMA1X_P2K_Tests1Ptr.Show()
                MasterMode = "P2K"

            Case "Tests (FTM)"
                FormCDMA1X_P2K1Ptr.Hide()
                FormCDMA1X_P2K2Ptr.Hide()
                FormCDMA1X_Diag1Ptr.Hide()
                FormCDMA1X_Diag3Ptr.Hide()
                FormCDMA1X_P2K_Tests1Ptr.Hide()
                FormCDMA1X_FTM_Tests1Ptr.Hide()
                FormCDMA1X_FTM1Ptr.Hide()
                FormCDMA1X_FTM2Ptr.Hide()
                FormCDMA1X_FTM4Ptr.Hide()
                FormCDMA1X_FTM5Ptr.Hide()
                FormRCUpdatesPtr.Hide()
                ' The FTM tests form is placed and shown like the others. Its case selects "QC",
                ' matching the FTM tabs and not the P2K tests tab.
                FormCDMA1X_FTM_Tests1Ptr.Top = FormCDMA1X_6550_TabPtr.Top + 28
                FormCDMA1X_FTM_Tests1Ptr.Left = FormCDMA1X_6550_TabPtr.Left + 3

                FormCDMA1X_FTM_Tests1Ptr.Show()
                MasterMode = "QC"

            ' This is the only matched case that leaves MasterMode unchanged. The updates form
            ' inherits whichever mode the previously selected tab set.
            Case "RadioComm Updates"
                FormCDMA1X_P2K1Ptr.Hide()
                FormCDMA1X_P2K2Ptr.Hide()
                FormCDMA1X_Diag1Ptr.Hide()
                FormCDMA1X_Diag3Ptr.Hide()
                FormCDMA1X_P2K_Tests1Ptr.Hide()
                FormCDMA1X_FTM_Tests1Ptr.Hide()
                FormCDMA1X_FTM1Ptr.Hide()
                FormCDMA1X_FTM2Ptr.Hide()
                FormCDMA1X_FTM4Ptr.Hide()
                FormCDMA1X_FTM5Ptr.Hide()
                FormRCUpdatesPtr.Hide()
                ' FormRCUpdatesPtr is hidden just above along with the CDMA forms, so it is shown
                ' freshly positioned even if it was already visible.
                FormRCUpdatesPtr.Top = FormCDMA1X_6550_TabPtr.Top + 28
                FormRCUpdatesPtr.Left = FormCDMA1X_6550_TabPtr.Left + 3
                FormRCUpdatesPtr.Show()
        End Select
        ' Runs after every click, matched or not, and after MasterMode has its new value, so the
        ' header reflects the mode chosen by this click.
        Update1XHeader()

    End Sub

End Class
