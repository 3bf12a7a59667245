''' <summary>
''' Switches the CDMA 1X tab strip between its child forms: whenever the tab strip is clicked or its
''' selection changes, one handler saves the Diag Memory address boxes, hides every child form, then
''' places and shows the form that belongs to the chosen tab caption. Each child form is reached
''' through a shared Ptr reference and placed relative to FormCDMA1X_60x0_TabPtr, so it sits as a
''' separate form over the tab area rather than inside it. The handler also sets the shared
''' MasterMode to "QC" or "P2K", stops logging on the FTM5 form if its timer is running, and then
''' calls UpdateCommModePostTabChange. The twenty memory addresses make a round trip through
''' application settings: they are loaded each time Diag Memory is opened and saved on every later
''' tab event.
''' </summary>
Public Class FormCDMA1X_60x0_Tab

    ' Set once the Diag Memory case has filled the address boxes from settings.
    Private MemoryAddressesLoaded As Boolean = False

    ''' <summary>
    ''' Wired to both Click and SelectedIndexChanged, so one click on a new tab can run this body
    ''' twice; the hides, shows, address save and address reload give the same end state when
    ''' repeated. The whole body sits in one Try, so a failure at any step skips everything after
    ''' it, while hides, saves or a mode change already done stay in effect.
    ''' </summary>
    Public Sub TabMain_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabMain.SelectedIndexChanged, TabMain.Click
        Dim TabSelected As String
        Try

            '------------------------------------------------------------
            'Get Selected Tab
            '------------------------------------------------------------
            TabSelected = ""

            '------------------------------------------------------------
            'Save Memory Locations to Registry
            '------------------------------------------------------------
            If MemoryAddressesLoaded Then
            ' SaveSetting writes under the RadioComm, Settings section of the per-user Visual
            ' Basic program settings in the registry. Because the guard holds until the boxes have
            ' been filled from those settings, boxes that are still blank on a fresh start never
            ' overwrite stored addresses. The save runs before the new tab is read, so edits made
            ' while Diag Memory was showing are kept when the user moves to another tab.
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
            ' Keys MEMORYADDRESS1 to MEMORYADDRESS20 pair one to one with txtAddress1 to
            ' txtAddress20; a new box needs a matching line here and in the load block of the Diag
            ' Memory case, or its value will not survive a tab change.
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS20", FormCDMA1X_Diag3Ptr.txtAddress20.Text)
            End If

            ' SelectedTab is looked up late-bound on sender, which is TabMain for both wired
            ' events; a sender without that member throws, and the Catch then skips the tab
            ' switch, although the address save above has already run.
            TabSelected = sender.SelectedTab.Text

            ' Each Case string must match a tab caption exactly; a caption with no matching Case
            ' hides nothing, shows nothing and leaves MasterMode unchanged, but the logging check
            ' and comm mode update below still run.
            Select Case TabSelected

                '------------------------------------------------------------
                '   FTM CDMA
                '------------------------------------------------------------
                Case "FTM CDMA"
                    ' Every case first hides the same fourteen child forms, including the one it
                    ' is about to show, so afterwards only the chosen one of them is visible,
                    ' whichever was open before. A new child form must be added to this list in
                    ' every case, or it stays on screen when another tab is chosen.
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    ' The child is placed from the tab form's current position on every selection:
                    ' with the tab form at Top 100 and Left 50, the child goes to Top 128 and Left
                    ' 53. Because this happens each time, the child follows the tab form if that
                    ' form was moved since the last selection.
                    FormCDMA1X_FTM1Ptr.Top = FormCDMA1X_60x0_TabPtr.Top + 28
                    FormCDMA1X_FTM1Ptr.Left = FormCDMA1X_60x0_TabPtr.Left + 3
                    FormCDMA1X_FTM1Ptr.Show()
                    ' MasterMode is shared state read outside this class; the FTM, Diag, Tests
                    ' (FTM) and Updates cases set "QC", and the three P2K cases and Tests (P2K)
                    ' set "P2K".
                    MasterMode = "QC"

                    '------------------------------------------------------------
                    '   FTM COMMON 1
                    '------------------------------------------------------------
                Case "FTM Common 1"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    ' MasterMode is set before the NV dropdown step below, so "QC" is already in
                    ' place while LoadNVDropDowns runs; that call is skipped whenever
                    ' NV_Selections_Loaded is already True.
                    MasterMode = "QC"

                    'load dropdowns wth currnt NV db item values
                    If NV_Selections_Loaded = False Then Call LoadNVDropDowns()

                    ' The form is positioned and shown only after the dropdown step, so it appears
                    ' with whatever that load put in place.
                    FormCDMA1X_FTM2Ptr.Top = FormCDMA1X_60x0_TabPtr.Top + 28
                    FormCDMA1X_FTM2Ptr.Left = FormCDMA1X_60x0_TabPtr.Left + 3
                    FormCDMA1X_FTM2Ptr.Show()

                    '------------------------------------------------------------
                    '   FTM Audio
                    '------------------------------------------------------------
                Case "FTM Audio"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    ' FTM Audio shows FTM4; the tab captions and form numbers do not line up, so
                    ' the Case text, not the form name, decides which form appears.
                    FormCDMA1X_FTM4Ptr.Top = FormCDMA1X_60x0_TabPtr.Top + 28
                    FormCDMA1X_FTM4Ptr.Left = FormCDMA1X_60x0_TabPtr.Left + 3
                    FormCDMA1X_FTM4Ptr.Show()
                    MasterMode = "QC"

                    '------------------------------------------------------------
                    '   FTM SER
                    '------------------------------------------------------------
                Case "FTM SER"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    MasterMode = "QC"

                    ' FTM SER shows FTM5, the same form whose Timer1 is checked after the Select
                    ' Case, so even selecting this tab stops logging that is running on it.
                    FormCDMA1X_FTM5Ptr.Top = FormCDMA1X_60x0_TabPtr.Top + 28
                    FormCDMA1X_FTM5Ptr.Left = FormCDMA1X_60x0_TabPtr.Left + 3

                    FormCDMA1X_FTM5Ptr.Show()

                    '------------------------------------------------------------
                    '   FTM 10
                    '------------------------------------------------------------
                Case "FTM 10"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    MasterMode = "QC"

                    ' FTM 10 shows FTM10, placed at the same offset from the tab form as every
                    ' other child.
                    FormCDMA1X_FTM10Ptr.Top = FormCDMA1X_60x0_TabPtr.Top + 28
                    FormCDMA1X_FTM10Ptr.Left = FormCDMA1X_60x0_TabPtr.Left + 3
                    FormCDMA1X_FTM10Ptr.Show()

                    '------------------------------------------------------------
                    '   FTM BT
                    '------------------------------------------------------------
                Case "FTM BT"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    MasterMode = "QC"

                    ' FTM BT shows FTM16.
                    FormCDMA1X_FTM16Ptr.Top = FormCDMA1X_60x0_TabPtr.Top + 28
                    FormCDMA1X_FTM16Ptr.Left = FormCDMA1X_60x0_TabPtr.Left + 3
                    FormCDMA1X_FTM16Ptr.Show()

                    '------------------------------------------------------------
                    '   P2K Tab 1
                    '------------------------------------------------------------
                Case "P2K 1"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    ' The P2K cases set MasterMode after Show, while most QC cases set it before;
                    ' either way the new value is in place before UpdateCommModePostTabChange is
                    ' called below.
                    FormCDMA1X_P2K1Ptr.Top = FormCDMA1X_60x0_TabPtr.Top + 28
                    FormCDMA1X_P2K1Ptr.Left = FormCDMA1X_60x0_TabPtr.Left + 3

                    FormCDMA1X_P2K1Ptr.Show()
                    MasterMode = "P2K"

                    '------------------------------------------------------------
                    '   P2K Tab 2
                    '------------------------------------------------------------
                Case "P2K 2"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_P2K2Ptr.Top = FormCDMA1X_60x0_TabPtr.Top + 28
                    FormCDMA1X_P2K2Ptr.Left = FormCDMA1X_60x0_TabPtr.Left + 3

                    FormCDMA1X_P2K2Ptr.Show()
                    ' Same pattern as P2K 1, for the P2K2 form.
                    MasterMode = "P2K"

                    '------------------------------------------------------------
                    '   P2K Tab 3
                    '------------------------------------------------------------
                Case "P2K 3"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_P2K3Ptr.Top = FormCDMA1X_60x0_TabPtr.Top + 28
                    FormCDMA1X_P2K3Ptr.Left = FormCDMA1X_60x0_TabPtr.Left + 3

                    FormCDMA1X_P2K3Ptr.Show()
                    ' Same pattern as P2K 1, for the P2K3 form.
                    MasterMode = "P2K"

                    '------------------------------------------------------------
                    '   Diag CDMA
                    '------------------------------------------------------------
                Case "Diag CDMA"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    ' Diag CDMA shows Diag1; the Diag Memory case below shows Diag3, the form that
                    ' holds the twenty address boxes.
                    FormCDMA1X_Diag1Ptr.Top = FormCDMA1X_60x0_TabPtr.Top + 28
                    FormCDMA1X_Diag1Ptr.Left = FormCDMA1X_60x0_TabPtr.Left + 3
                    FormCDMA1X_Diag1Ptr.Show()
                    MasterMode = "QC"

                    '------------------------------------------------------------
                    '   Diag Memory
                    '------------------------------------------------------------
                Case "Diag Memory"
                    ' Diag3 is hidden here before its boxes are refilled, and the save at the top
                    ' of the handler has already stored their current text, so reselecting this
                    ' tab reloads exactly the values just saved.
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    'Load Memory Locations From Registry
                    FormCDMA1X_Diag3Ptr.txtAddress1.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS1", "")
                    ' Each GetSetting returns the default given as its last argument for a key
                    ' that was never saved, and that default replaces whatever the box held.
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
                    ' From this point every tab event saves the boxes; nothing in this class
                    ' resets the flag, so it stays set for the life of this form instance.
                    MemoryAddressesLoaded = True

                    ' Positioning and Show come after the reload, so Diag3 appears already holding
                    ' the stored addresses.
                    FormCDMA1X_Diag3Ptr.Top = FormCDMA1X_60x0_TabPtr.Top + 28
                    FormCDMA1X_Diag3Ptr.Left = FormCDMA1X_60x0_TabPtr.Left + 3
                    FormCDMA1X_Diag3Ptr.Show()
                    MasterMode = "QC"

                    '------------------------------------------------------------
                    '   Tests (P2K)
                    '------------------------------------------------------------
                Case "Tests (P2K)"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Top = FormCDMA1X_60x0_TabPtr.Top + 28
                    FormCDMA1X_P2K_Tests1Ptr.Left = FormCDMA1X_60x0_TabPtr.Left + 3

                    FormCDMA1X_P2K_Tests1Ptr.Show()
                    ' Tests (P2K) shows P2K_Tests1 and puts the program in "P2K" mode, like the
                    ' three P2K tabs.
                    MasterMode = "P2K"

                    '------------------------------------------------------------
                    '   Tests (FTM)
                    '------------------------------------------------------------
                Case "Tests (FTM)"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Top = FormCDMA1X_60x0_TabPtr.Top + 28
                    FormCDMA1X_FTM_Tests1Ptr.Left = FormCDMA1X_60x0_TabPtr.Left + 3

                    FormCDMA1X_FTM_Tests1Ptr.Show()
                    ' Tests (FTM) shows FTM_Tests1 and, unlike the P2K tests tab, leaves the
                    ' program in "QC" mode.
                    MasterMode = "QC"

                ' The Updates tab shows FormRCUpdatesPtr with the same hide list and offset as the
                ' other tabs, and selects "QC" mode.
                Case "Updates"
                    FormCDMA1X_P2K1Ptr.Hide()
                    FormCDMA1X_P2K2Ptr.Hide()
                    FormCDMA1X_P2K3Ptr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormRCUpdatesPtr.Top = FormCDMA1X_60x0_TabPtr.Top + 28
                    FormRCUpdatesPtr.Left = FormCDMA1X_60x0_TabPtr.Left + 3
                    FormRCUpdatesPtr.Show()
                    MasterMode = "QC"
            End Select

            '------------------------------------------------------------
            'Disable Autoran Logging if it is Running
            '------------------------------------------------------------
            If FormCDMA1X_FTM5Ptr.Timer1.Enabled = True Then
                ' Any tab event stops logging while FTM5's Timer1 is enabled, even when no Case
                ' matched, by calling FTM5's own disable button handler with this form as sender
                ' and empty event arguments.
                Call FormCDMA1X_FTM5Ptr.cmdDisableLogging_Click(Me, New System.EventArgs)
            End If

            '-----------------------------------------------
            'Update Comm Mode Depending Where We Are
            '-----------------------------------------------
            Call UpdateCommModePostTabChange()

            ' UpdateCommModePostTabChange above runs after the Select Case, so it is called with
            ' MasterMode already holding the value for the new tab. Showing a child form can move
            ' focus to that form; this returns keyboard focus to the tab strip.
            TabMain.Focus()

        Catch ex As Exception
            ' Any exception in the body, whether from a settings write, the late-bound SelectedTab
            ' lookup or a called routine, goes to ErrorHandler with an empty text argument and two
            ' Nothing arguments, and the handler then returns without rethrowing.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
End Class
