' Switches which panel form is shown over the CDMA tab strip whenever the selected tab changes.
' The handler first saves the Diag Memory panel's twenty address boxes to the VB user settings. It
' then matches the selected tab's caption, hides the thirteen panel forms, places the chosen one
' just below the tab strip and shows it. It also records in the shared MasterMode variable whether
' the chosen panel works in QC or P2K mode. The Diag Memory branch reads those saved settings back
' and sets the flag that turns the saving on. After each switch it stops FTM SER logging if it is
' running, runs the shared comm-mode update, and returns focus to the tabs.
Option Strict Off
Option Explicit On
Partial Friend Class FormCDMA1X_6100_Tab
    Inherits System.Windows.Forms.Form

    ' Set once the Diag Memory case has filled the address boxes from settings.
    Private MemoryAddressesLoaded As Boolean = False

    ''' <summary>
    ''' InitializeComponent creates the designer controls, including TabMain, so it must run before
    ''' any tab event can reach the handler below.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The handler is wired to both Click and SelectedIndexChanged, so one user action can run the
    ''' whole body twice. That is harmless because each run ends in the same state: the same panel
    ''' is shown and MasterMode gets the same value. On the memory tab, the second run saves the box
    ''' text and reads the same values straight back.
    ''' </summary>
    Public Sub TabMain_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabMain.Click, TabMain.SelectedIndexChanged
        ' Holds the caption of the newly selected tab, which is the only thing that decides the
        ' branch below.
        Dim TabBuffer As String
        Try
            TabBuffer = ""

            ' The memory addresses are saved on every tab change, whatever tab was left, so
            ' text typed on the memory panel survives leaving it. This must come before the
            ' Select below, because the Diag Memory branch reads these same keys back. Nothing is
            ' saved before that branch has first filled the boxes from settings.
            If MemoryAddressesLoaded Then
            ' Each box is stored under its own key, MEMORYADDRESS1 through MEMORYADDRESS20, in the
            ' RadioComm application's Settings section. The key numbers must keep matching the box
            ' numbers used by the GetSetting calls in the Diag Memory branch.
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

            ' sender is typed as Object, so this call is late-bound and only works because Option
            ' Strict is Off. Both handled events come from TabMain, whose SelectedTab supplies the
            ' caption. If the caption matches no Case label, nothing is hidden or shown and
            ' MasterMode keeps its old value. The logging check and the comm-mode update further
            ' down still run.
            TabBuffer = sender.SelectedTab.Text

            ' The branches are keyed by the tab captions, so renaming a tab page means changing
            ' its Case label to match. Otherwise selecting that tab shows no panel.
            Select Case TabBuffer
                Case "FTM CDMA"
                    ' Every branch starts by hiding the same thirteen panel forms, including the
                    ' one about to be shown. At most one panel is then visible, whichever tab was
                    ' left.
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
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    ' Each panel sits 28 units below and 3 to the right of the top-left corner of
                    ' the form held in FormCDMA1X_6100_TabPtr. For example, with that form at Top
                    ' 100 and Left 50, the panel is placed at Top 128 and Left 53. Position is set
                    ' before Show so the form never appears at its old spot.
                    FormCDMA1X_FTM1Ptr.Top = FormCDMA1X_6100_TabPtr.Top + 28
                    FormCDMA1X_FTM1Ptr.Left = FormCDMA1X_6100_TabPtr.Left + 3
                    FormCDMA1X_FTM1Ptr.Show()
                    ' MasterMode is a shared value read outside this handler. It is set to QC for
                    ' the FTM, Diag, FTM tests and Updates tabs, and to P2K for the three P2K tabs
                    ' and the P2K tests tab.
                    MasterMode = "QC"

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
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    MasterMode = "QC"
                    ' The NV drop-down lists are filled only while NV_Selections_Loaded is False.
                    ' This handler never sets that flag itself, so whether later visits skip the
                    ' load depends on the code that fills the lists.
                    If Not NV_Selections_Loaded Then
                        LoadNVDropDowns()
                    End If
                    ' The panel is positioned and shown only after the optional list load, so it
                    ' appears with its drop-downs already filled on the first visit.
                    FormCDMA1X_FTM2Ptr.Top = FormCDMA1X_6100_TabPtr.Top + 28
                    FormCDMA1X_FTM2Ptr.Left = FormCDMA1X_6100_TabPtr.Left + 3
                    FormCDMA1X_FTM2Ptr.Show()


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
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    MasterMode = "QC"
                    FormCDMA1X_FTM4Ptr.Top = FormCDMA1X_6100_TabPtr.Top + 28
                    FormCDMA1X_FTM4Ptr.Left = FormCDMA1X_6100_TabPtr.Left + 3
                    FormCDMA1X_FTM4Ptr.Show()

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
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    MasterMode = "QC"
                    FormCDMA1X_FTM5Ptr.Top = FormCDMA1X_6100_TabPtr.Top + 28
                    FormCDMA1X_FTM5Ptr.Left = FormCDMA1X_6100_TabPtr.Left + 3
                    FormCDMA1X_FTM5Ptr.Show()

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
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    MasterMode = "QC"
                    FormCDMA1X_FTM16Ptr.Top = FormCDMA1X_6100_TabPtr.Top + 28
                    FormCDMA1X_FTM16Ptr.Left = FormCDMA1X_6100_TabPtr.Left + 3
                    FormCDMA1X_FTM16Ptr.Show()

                ' P2K tabs use the same hide, place and show sequence as the FTM tabs. The only
                ' difference is that they set MasterMode to P2K, after the panel is shown.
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
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_P2K1Ptr.Top = FormCDMA1X_6100_TabPtr.Top + 28
                    FormCDMA1X_P2K1Ptr.Left = FormCDMA1X_6100_TabPtr.Left + 3
                    FormCDMA1X_P2K1Ptr.Show()

                    MasterMode = "P2K"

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
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_P2K2Ptr.Top = FormCDMA1X_6100_TabPtr.Top + 28
                    FormCDMA1X_P2K2Ptr.Left = FormCDMA1X_6100_TabPtr.Left + 3
                    FormCDMA1X_P2K2Ptr.Show()

                    MasterMode = "P2K"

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
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_P2K3Ptr.Top = FormCDMA1X_6100_TabPtr.Top + 28
                    FormCDMA1X_P2K3Ptr.Left = FormCDMA1X_6100_TabPtr.Left + 3
                    FormCDMA1X_P2K3Ptr.Show()

                    MasterMode = "P2K"

                ' The Diag CDMA panel follows the common pattern and sets QC mode. It has no state
                ' of its own to restore here.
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
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_Diag1Ptr.Top = FormCDMA1X_6100_TabPtr.Top + 28
                    FormCDMA1X_Diag1Ptr.Left = FormCDMA1X_6100_TabPtr.Left + 3
                    FormCDMA1X_Diag1Ptr.Show()

                    MasterMode = "QC"

                ' This is the only branch that restores panel contents before showing the panel.
                ' It is also the only place that turns on the address saving done at the top of
                ' the handler.
                Case "Diag Memory"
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
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    ' GetSetting returns the empty default for a key that was never saved, so a
                    ' first run shows twenty blank boxes rather than failing. A saved blank box is
                    ' restored as blank in the same way.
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
                    ' The flag is raised only after all twenty boxes are filled. Until then, the
                    ' text that the Diag Memory form's boxes had at startup is never written over
                    ' the stored addresses. Once set, the flag stays True for the life of this
                    ' form.
                    MemoryAddressesLoaded = True

                    ' The boxes are filled while the panel is still hidden, so it appears with the
                    ' stored addresses already in place.
                    FormCDMA1X_Diag3Ptr.Top = FormCDMA1X_6100_TabPtr.Top + 28
                    FormCDMA1X_Diag3Ptr.Left = FormCDMA1X_6100_TabPtr.Left + 3
                    FormCDMA1X_Diag3Ptr.Show()

                    MasterMode = "QC"

                ' The P2K tests panel uses P2K mode like the other P2K tabs, while the FTM tests
                ' panel in the next branch uses QC.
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
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_P2K_Tests1Ptr.Top = FormCDMA1X_6100_TabPtr.Top + 28
                    FormCDMA1X_P2K_Tests1Ptr.Left = FormCDMA1X_6100_TabPtr.Left + 3
                    FormCDMA1X_P2K_Tests1Ptr.Show()

                    MasterMode = "P2K"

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
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_FTM_Tests1Ptr.Top = FormCDMA1X_6100_TabPtr.Top + 28
                    FormCDMA1X_FTM_Tests1Ptr.Left = FormCDMA1X_6100_TabPtr.Left + 3
                    FormCDMA1X_FTM_Tests1Ptr.Show()

                    MasterMode = "QC"

                ' The Updates panel is the only panel form without the FormCDMA1X prefix, but it
                ' is placed and hidden exactly like the CDMA panels and sets QC mode.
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
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormRCUpdatesPtr.Hide()

                    FormRCUpdatesPtr.Top = FormCDMA1X_6100_TabPtr.Top + 28
                    FormRCUpdatesPtr.Left = FormCDMA1X_6100_TabPtr.Left + 3
                    FormRCUpdatesPtr.Show()

                    MasterMode = "QC"

            End Select

            ' This check runs after every tab change, including a change to the FTM SER tab
            ' itself. Whenever FTM5's Timer1 is enabled at this point, its logging is stopped
            ' through the same routine its disable button uses.
            If FormCDMA1X_FTM5Ptr.Timer1.Enabled = True Then
                ' The button handler is called directly with this form as sender and empty event
                ' arguments. Whatever clean-up that button performs also happens on a tab switch.
                FormCDMA1X_FTM5Ptr.cmdDisableLogging_Click(Me, New System.EventArgs())
            End If


            ' The call comes after the Select so that it sees the MasterMode value set by the
            ' chosen branch, not the one left by the previous tab.
            UpdateCommModePostTabChange()
            ' Focus is put back on the tab strip after another form has been shown, so the
            ' keyboard keeps driving tab selection.
            TabMain.Focus()

        Catch ex As Exception
            ' Any exception thrown in the sequence is passed to ErrorHandler with only the
            ' exception object. The steps after the failing one are skipped, so a failure in a
            ' save or a Show can leave every panel hidden, MasterMode unchanged, or logging still
            ' running.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub
End Class
