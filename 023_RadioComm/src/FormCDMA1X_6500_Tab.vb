' Switches the child form shown under this form's tab strip. Each tab event first writes the 20
' Diag Memory address boxes to the VB registry settings, but only once they have been loaded. It
' then matches the selected tab's caption, hides every child form, places the matching one at a
' fixed offset from this form and shows it. It also sets MasterMode to "QC" or "P2K", and some
' tabs first load lookup data once. After any tab event it stops the logging timers on two child
' forms and calls UpdateCommModePostTabChange. The MemoryAddressesLoaded flag links the Diag
' Memory load step to the save step at the top.
Partial Public Class FormCDMA1X_6500_Tab
    Inherits System.Windows.Forms.Form

    ' Set once the Diag Memory case has filled the address boxes from settings.
    Private MemoryAddressesLoaded As Boolean = False

#Region "Code"

    ''' <summary>
    ''' Handles both SelectedIndexChanged and Click, so one click that moves to a new tab can run
    ''' this body twice, and clicking the tab already selected still runs it through Click. Every
    ''' step gives the same result when repeated: the forms are hidden and shown again, the
    ''' addresses are saved and reloaded with the same text, and a logging timer that is already
    ''' stopped is skipped.
    ''' </summary>
    Public Sub TabMain_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TabMain.SelectedIndexChanged, TabMain.Click
        ' A failure in any step jumps straight to ErrorHandler and skips everything after it. For
        ' example, a failed settings write would leave the old child form visible, MasterMode
        ' unchanged and logging still running.
        Try
            ' Holds the caption of the selected tab, which is the only key used to choose the case
            ' below.
            Dim temp As String = ""

            'save memory locations
            If MemoryAddressesLoaded Then
            ' Runs on every tab event, whichever tab is being left, so all 20 values are rewritten
            ' even when they have not changed. The guard keeps the boxes' text from overwriting
            ' stored addresses until the Diag Memory case has filled the boxes from settings at
            ' least once. The keys MEMORYADDRESS1 to MEMORYADDRESS20 must match the ones read back
            ' in that case.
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

            ' sender is read late-bound, which needs Option Strict Off. Both handled events come
            ' from TabMain, so this is TabMain's selected tab. Matching is done on the visible
            ' caption, so renaming a tab in the designer without changing its Case string sends it
            ' to Case Else.
            temp = sender.SelectedTab.Text
            ' Every named case follows one pattern. It hides all sixteen child forms, places the
            ' target form at this form's Top + 28 and Left + 3, shows it, and sets MasterMode. Two
            ' cases also run a one-time lookup load, and one case loads the memory addresses.
            Select Case temp
                Case "FTM CDMA"
                    ' The target form is hidden along with the rest, so after Show exactly one of
                    ' the sixteen child forms is visible. This only holds if a new child form is
                    ' added to this hide list in every case.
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
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    ' Places the child form at an offset from this form. If this form sits at Top
                    ' 100 and Left 50, FTM1 goes to Top 128 and Left 53. The same +28 and +3 are
                    ' used in every case, so all child forms line up at the same spot.
                    FormCDMA1X_FTM1Ptr.Top = FormCDMA1X_6500_TabPtr.Top + 28
                    FormCDMA1X_FTM1Ptr.Left = FormCDMA1X_6500_TabPtr.Left + 3
                    FormCDMA1X_FTM1Ptr.Show()
                    ' The FTM, Diag, Tests (FTM) and Updates tabs set "QC", and the P2K tabs and
                    ' Tests (P2K) set "P2K". Where this line sits inside a case varies. The call
                    ' at the end of the handler sees the value left when the case finishes.
                    MasterMode = "QC"

                Case "FTM Common 1"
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
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    MasterMode = "QC"
                    ' The NV drop-down data is loaded on demand, before FTM2 is shown. The call
                    ' runs only while NV_Selections_Loaded is still False, so later visits to this
                    ' tab skip it.
                    If NV_Selections_Loaded = False Then LoadNVDropDowns()
                    FormCDMA1X_FTM2Ptr.Top = FormCDMA1X_6500_TabPtr.Top + 28
                    FormCDMA1X_FTM2Ptr.Left = FormCDMA1X_6500_TabPtr.Left + 3
                    FormCDMA1X_FTM2Ptr.Show()

                Case "FTM Audio"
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
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    ' FTM Audio maps to FTM4, which leaves no tab for an FTM3 form in this list.
                    FormCDMA1X_FTM4Ptr.Top = FormCDMA1X_6500_TabPtr.Top + 28
                    FormCDMA1X_FTM4Ptr.Left = FormCDMA1X_6500_TabPtr.Left + 3
                    FormCDMA1X_FTM4Ptr.Show()
                    MasterMode = "QC"

                Case "FTM SER"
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
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    MasterMode = "QC"
                    ' FTM SER shows FTM5. Its Timer1 is checked after the Select, so a logging run
                    ' started on this form is stopped by any later tab event, including a click on
                    ' this same tab.
                    FormCDMA1X_FTM5Ptr.Top = FormCDMA1X_6500_TabPtr.Top + 28
                    FormCDMA1X_FTM5Ptr.Left = FormCDMA1X_6500_TabPtr.Left + 3
                    FormCDMA1X_FTM5Ptr.Show()

                Case "FTM EVDO"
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
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    MasterMode = "QC"
                    ' The EVDO tab loads the Chiinv lookup on demand, before FTM6 is shown. As
                    ' with the NV drop-downs, the load runs only while ChiinvLookupLoaded is
                    ' False.
                    If ChiinvLookupLoaded = False Then LoadChiinvLookup()
                    FormCDMA1X_FTM6Ptr.Top = FormCDMA1X_6500_TabPtr.Top + 28
                    FormCDMA1X_FTM6Ptr.Left = FormCDMA1X_6500_TabPtr.Left + 3
                    FormCDMA1X_FTM6Ptr.Show()

                Case "FTM Intelli"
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
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    MasterMode = "QC"
                    ' FTM Intelli shows FTM8. The caption and the form number do not follow one
                    ' sequence, so the mapping has to be read case by case.
                    FormCDMA1X_FTM8Ptr.Top = FormCDMA1X_6500_TabPtr.Top + 28
                    FormCDMA1X_FTM8Ptr.Left = FormCDMA1X_6500_TabPtr.Left + 3
                    FormCDMA1X_FTM8Ptr.Show()

                Case "FTM BT"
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
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    MasterMode = "QC"
                    ' FTM BT shows FTM16, the last FTM child form in the hide list.
                    FormCDMA1X_FTM16Ptr.Top = FormCDMA1X_6500_TabPtr.Top + 28
                    FormCDMA1X_FTM16Ptr.Left = FormCDMA1X_6500_TabPtr.Left + 3
                    FormCDMA1X_FTM16Ptr.Show()

                Case "P2K 1"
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
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    ' The P2K tabs set MasterMode to "P2K" after Show. The comm mode update still
                    ' happens only at the end of the handler.
                    FormCDMA1X_P2K1Ptr.Top = FormCDMA1X_6500_TabPtr.Top + 28
                    FormCDMA1X_P2K1Ptr.Left = FormCDMA1X_6500_TabPtr.Left + 3
                    FormCDMA1X_P2K1Ptr.Show()
                    MasterMode = "P2K"

                Case "P2K 2"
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
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_P2K2Ptr.Top = FormCDMA1X_6500_TabPtr.Top + 28
                    FormCDMA1X_P2K2Ptr.Left = FormCDMA1X_6500_TabPtr.Left + 3
                    FormCDMA1X_P2K2Ptr.Show()
                    MasterMode = "P2K"

                Case "P2K 3"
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
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_P2K3Ptr.Top = FormCDMA1X_6500_TabPtr.Top + 28
                    FormCDMA1X_P2K3Ptr.Left = FormCDMA1X_6500_TabPtr.Left + 3
                    FormCDMA1X_P2K3Ptr.Show()
                    MasterMode = "P2K"

                Case "P2K 5"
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
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    ' P2K 5 shows the P2K5 form. The hide list has no P2K4 form, so there is no
                    ' tab for one.
                    FormCDMA1X_P2K5Ptr.Top = FormCDMA1X_6500_TabPtr.Top + 28
                    FormCDMA1X_P2K5Ptr.Left = FormCDMA1X_6500_TabPtr.Left + 3
                    FormCDMA1X_P2K5Ptr.Show()
                    MasterMode = "P2K"

                Case "Diag CDMA"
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
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    ' Diag CDMA shows Diag1 and keeps MasterMode at "QC", like the FTM tabs.
                    FormCDMA1X_Diag1Ptr.Top = FormCDMA1X_6500_TabPtr.Top + 28
                    FormCDMA1X_Diag1Ptr.Left = FormCDMA1X_6500_TabPtr.Left + 3
                    FormCDMA1X_Diag1Ptr.Show()
                    MasterMode = "QC"

                Case "Diag Memory"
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
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    ' Fills the 20 address boxes from settings, with "" as the default for a key
                    ' never saved. This replaces what is in the boxes. On a second event for this
                    ' tab, the save at the top of the same call has already stored the current
                    ' text, so the round trip keeps the user's entries.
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
                    ' Set only after all 20 boxes are filled. If a read fails partway, the flag
                    ' stays False and the save step at the top never writes the partly filled
                    ' boxes.
                    MemoryAddressesLoaded = True
                    FormCDMA1X_Diag3Ptr.Top = FormCDMA1X_6500_TabPtr.Top + 28
                    FormCDMA1X_Diag3Ptr.Left = FormCDMA1X_6500_TabPtr.Left + 3
                    FormCDMA1X_Diag3Ptr.Show()
                    MasterMode = "QC"

                ' Tests (P2K) shows the P2K test form and selects "P2K" mode. Its FTM counterpart
                ' below uses "QC".
                Case "Tests (P2K)"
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
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_P2K_Tests1Ptr.Top = FormCDMA1X_6500_TabPtr.Top + 28
                    FormCDMA1X_P2K_Tests1Ptr.Left = FormCDMA1X_6500_TabPtr.Left + 3
                    FormCDMA1X_P2K_Tests1Ptr.Show()
                    MasterMode = "P2K"

                ' Tests (FTM) shows the FTM test form in "QC" mode.
                Case "Tests (FTM)"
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
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Top = FormCDMA1X_6500_TabPtr.Top + 28
                    FormCDMA1X_FTM_Tests1Ptr.Left = FormCDMA1X_6500_TabPtr.Left + 3
                    FormCDMA1X_FTM_Tests1Ptr.Show()
                    MasterMode = "QC"

                ' Updates shows the updates form. It sets "QC" even though it is neither an FTM
                ' nor a Diag tab, so leaving a P2K tab for Updates switches the mode.
                Case "Updates"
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
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormRCUpdatesPtr.Top = FormCDMA1X_6500_TabPtr.Top + 28
                    FormRCUpdatesPtr.Left = FormCDMA1X_6500_TabPtr.Left + 3
                    FormRCUpdatesPtr.Show()
                    MasterMode = "QC"

                ' For a caption with no case, no form is hidden or shown and MasterMode is left as
                ' it was. The logging checks and the comm mode update below still run.
                Case Else
                    'do nothing.

            End Select

            'when the tabs change, check and disable logging that may be active!
            If FormCDMA1X_FTM5Ptr.Timer1.Enabled Then FormCDMA1X_FTM5Ptr.cmdDisableLogging_Click(Me, New EventArgs)
            ' These checks run after the new form is shown, whatever tab was chosen. Selecting or
            ' re-clicking FTM SER or FTM EVDO therefore also stops their own logging. Me is passed
            ' as the sender of the simulated button click.
            If FormCDMA1X_FTM6Ptr.Timer1.Enabled Then FormCDMA1X_FTM6Ptr.cmdDisableLogging_Click(Me, New EventArgs)

            'update comm mode since when the tabs change, the mastermode is changed to the respective phone
            UpdateCommModePostTabChange()

            ' Showing a child form can take focus away from this form, so focus is returned to the
            ' tab strip. This lets keyboard tab switching keep working.
            TabMain.Focus()

        Catch ex As Exception
            ' Handles any exception from the steps above, such as a settings write, a child form
            ' access or the late-bound caption read. The steps after the failing one are not run.
            ErrorHandler(ex, "", Nothing, Nothing)

        End Try
    End Sub


#End Region

End Class
