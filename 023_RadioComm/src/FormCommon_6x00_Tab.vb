''' <summary>
''' Host window holding the 32-tab TabMain strip. The test pages are separate forms that this class
''' hides, positions over the strip and shows, one at a time, based on the selected tab's Text.
''' </summary>
Public Class FormCommon_6x00_Tab

    ' Set once the Diag Memory case has filled the address boxes from settings.
    Private MemoryAddressesLoaded As Boolean = False

    ''' <summary>
    ''' Handles both Click and SelectedIndexChanged. A mouse pick of a different tab raises both
    ''' events, so the body runs twice for one change, while a keyboard change raises only
    ''' SelectedIndexChanged. Clicking the tab that is already selected raises only Click, so the
    ''' same page is hidden, moved and shown again and the steps after the Select still run. Every
    ''' step must give the same result when repeated.
    ''' </summary>
    Public Sub TabMain_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabMain.Click, TabMain.SelectedIndexChanged
        ' Every step from the registry save to the focus call sits inside this one Try, so a
        ' failure at any step jumps straight to the Catch and the later steps do not run for that
        ' event. A mouse pick of a different tab runs the handler twice, so a step that failed on
        ' the first run is tried again on the second. Reading SelectedTab through the Object-typed
        ' sender is late-bound, which compiles only with Option Strict Off for this file.
        Try
            ' strName holds the matched tab Text for the Select below. It starts as "", which
            ' matches no Case.
            Dim strName As String = ""

            ' The twenty memory-watch addresses are written to the registry before the Select, on
            ' every tab change, whichever page was open. "Diag Memory" reads the same keys back
            ' further down, so this save must stay ahead of that read. If the order were swapped,
            ' the text boxes would be refilled with the previous registry values and whatever was
            ' typed since would be lost.
            If MemoryAddressesLoaded Then
            ' The flag stops the text boxes from being written before they have ever been filled.
            ' For example, the program starts and the user opens "FTM CDMA" and then "Diag
            ' Memory". On both changes the flag is still False here, so the registry keeps its
            ' stored addresses rather than the blank designer text. The Diag Memory case then
            ' loads them and sets the flag. SaveSetting writes under the current user's VB and VBA
            ' Program Settings registry branch, in section RadioComm\Settings.
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS1", FormCDMA1X_Diag3Ptr.txtAddress1.Text)
            ' Each value is the box's raw text with no check of its format. Whatever was typed,
            ' including an empty string, is exactly what the Diag Memory case puts back. Clearing
            ' a box therefore sticks: "" is stored, and "" is read back.
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS2", FormCDMA1X_Diag3Ptr.txtAddress2.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS3", FormCDMA1X_Diag3Ptr.txtAddress3.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS4", FormCDMA1X_Diag3Ptr.txtAddress4.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS5", FormCDMA1X_Diag3Ptr.txtAddress5.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS6", FormCDMA1X_Diag3Ptr.txtAddress6.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS7", FormCDMA1X_Diag3Ptr.txtAddress7.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS8", FormCDMA1X_Diag3Ptr.txtAddress8.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS9", FormCDMA1X_Diag3Ptr.txtAddress9.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS10", FormCDMA1X_Diag3Ptr.txtAddress10.Text)
            ' Once the flag is set, these twenty writes happen on every tab change, even between
            ' two pages that have nothing to do with Diag3, such as "FTM BT" to "FTM WLAN". In
            ' that case the same twenty values are simply written again.
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS11", FormCDMA1X_Diag3Ptr.txtAddress11.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS12", FormCDMA1X_Diag3Ptr.txtAddress12.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS13", FormCDMA1X_Diag3Ptr.txtAddress13.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS14", FormCDMA1X_Diag3Ptr.txtAddress14.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS15", FormCDMA1X_Diag3Ptr.txtAddress15.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS16", FormCDMA1X_Diag3Ptr.txtAddress16.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS17", FormCDMA1X_Diag3Ptr.txtAddress17.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS18", FormCDMA1X_Diag3Ptr.txtAddress18.Text)
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS19", FormCDMA1X_Diag3Ptr.txtAddress19.Text)
            ' Twenty boxes are covered, txtAddress1 through txtAddress20. A new address box on
            ' Diag3 needs its own SaveSetting here and its own GetSetting in the Diag Memory case,
            ' or its text is neither kept nor restored.
            SaveSetting("RadioComm", "Settings", "MEMORYADDRESS20", FormCDMA1X_Diag3Ptr.txtAddress20.Text)
            End If

            ' SelectedTab is reached late-bound through sender, so sender must be the TabControl;
            ' both handled events pass TabMain. The string is the tab's Text from the designer.
            ' Each Case label must equal that Text exactly, so renaming a tab without changing its
            ' Case leaves that tab matching nothing. With no match, no page is hidden or shown and
            ' MasterMode keeps its old value, but the logging checks and the comm-mode update
            ' below still run.
            strName = sender.SelectedTab.Text
            ' The match follows the file's Option Compare setting. Under the default Binary
            ' compare it is case-sensitive, so a tab captioned "Ftm CDMA" would not reach the "FTM
            ' CDMA" case. The first matching Case wins, so two tabs with the same Text would both
            ' open the same page.
            Select Case strName

                ' "FTM CDMA" shows FTM1. The page form numbers do not follow tab order, so each
                ' case names its form below.
                Case "FTM CDMA"

                    ' Every page form is hidden first so that only the chosen one stays visible.
                    ' The chosen form is in this list too, so it is hidden here and shown again
                    ' below. Adding a new page form means adding its Hide call to every case, or
                    ' it stays on screen over the next page.
                    FormCommon_P2K_1Ptr.Hide()
                    ' With the call above, this starts a fixed list of 34 Hide calls: six P2K
                    ' forms, NAM_1, ETS_1, RCUpdates, four Diag forms, FTM_Tests1, FTM1 to FTM19
                    ' and FTM21. Hide only makes a form invisible and leaves it alive. Each page
                    ' therefore keeps its control values for the next time its tab is picked.
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    ' If any form reference in this list is Nothing, its Hide call throws and
                    ' control goes straight to the Catch. The forms after it in the list are then
                    ' not hidden, and the chosen page is not shown for that change.
                    FormCommon_NAM_1Ptr.Hide()
                    FormCommon_ETS_1Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
                    FormCDMA1X_FTM_Tests1Ptr.Hide()
                    ' FTM1 is the page this case shows. On a repeat click of "FTM CDMA" its
                    ' Visible therefore goes False here and back to True at the Show, so any
                    ' VisibleChanged handler it has runs twice for that click.
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    ' The order of these Hide calls does not change the result, because every one
                    ' of them finishes before the single Show below.
                    FormCDMA1X_FTM21Ptr.Hide()

                    ' The page forms are separate windows placed in screen coordinates over the
                    ' host, not controls inside the TabPages, which are empty in the designer.
                    ' Each one is moved on every tab change. The offsets are taken from the Top
                    ' and Left of the form referenced by FormCommon_6x00_TabPtr. For example, with
                    ' that form at Top 100 and Left 200, the page lands at Top 128 and Left 203.
                    ' The host is borderless, and TabMain sits at (0, 0) with its pages starting
                    ' at (4, 24), so this places the page just below the tab strip. Moving the
                    ' host afterwards does not move the page until the next tab change.
                    FormCDMA1X_FTM1Ptr.Top = FormCommon_6x00_TabPtr.Top + 28
                    ' Top was set on the line above and Left is set here, both while FTM1 is
                    ' hidden, so neither move is seen on screen. With the host at Top 0 and Left
                    ' 0, the page lands at Top 28 and Left 3.
                    FormCDMA1X_FTM1Ptr.Left = FormCommon_6x00_TabPtr.Left + 3
                    ' Show is modeless, so this handler carries on at once while FTM1 stays open.
                    ' On its first Show, FTM1's Load event runs. In this case MasterMode is set
                    ' only after this line, so code run during that Load still sees the mode the
                    ' previous tab left.
                    FormCDMA1X_FTM1Ptr.Show()
                    ' "QC" is the mode for every FTM and Diag tab and for "Updates". Only the P2K
                    ' tabs use "P2K".
                    MasterMode = "QC"

                ' "FTM Common 1" shows FTM2, after making sure the NV dropdowns are loaded.
                Case "FTM Common 1"

                    ' This case runs the same 34 Hide calls as "FTM CDMA", in the same order,
                    ' before it sets the mode and loads the NV dropdowns.
                    FormCommon_P2K_1Ptr.Hide()
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    FormCommon_NAM_1Ptr.Hide()
                    FormCommon_ETS_1Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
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
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    FormCDMA1X_FTM21Ptr.Hide()
                    ' Here MasterMode is set before LoadNVDropDowns and before Show, so anything
                    ' either of them reads from MasterMode already sees "QC".
                    MasterMode = "QC"

                    ' The NV dropdowns are filled only while NV_Selections_Loaded is False. This
                    ' runs before FTM2 is shown, so the page first appears with its lists already
                    ' loaded. The flag is only read here, so the load repeats on every visit until
                    ' something sets it to True.
                    If NV_Selections_Loaded = False Then
                        ' A mouse pick of this tab runs the whole handler twice. If
                        ' LoadNVDropDowns leaves NV_Selections_Loaded False, it therefore runs
                        ' twice for that one pick. Once the flag is True, neither run calls it.
                        LoadNVDropDowns()
                    End If

                    ' FTM2 is placed only after LoadNVDropDowns has had its chance to run.
                    FormCDMA1X_FTM2Ptr.Top = FormCommon_6x00_TabPtr.Top + 28
                    ' With the host at Top 50 and Left 60, FTM2 goes to Top 78 and Left 63.
                    FormCDMA1X_FTM2Ptr.Left = FormCommon_6x00_TabPtr.Left + 3
                    ' If LoadNVDropDowns throws, control reaches the Catch before this line. All
                    ' 34 forms have already been hidden at that point, so no page is visible after
                    ' that change until the next event runs the case again.
                    FormCDMA1X_FTM2Ptr.Show()

                ' "FTM Common 2" shows FTM18.
                Case "FTM Common 2"

                    ' The hide list again has 34 calls and matches the FTM CDMA case form for
                    ' form.
                    FormCommon_P2K_1Ptr.Hide()
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    FormCommon_NAM_1Ptr.Hide()
                    FormCommon_ETS_1Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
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
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    FormCDMA1X_FTM21Ptr.Hide()
                    ' MasterMode is set here, before FTM18 is moved and shown. This is the same
                    ' order most of the FTM tabs use, so FTM18's first Load sees "QC".
                    MasterMode = "QC"

                    ' FTM18 takes the same +28 and +3 offsets as every other page. There is no
                    ' per-page offset, so for a given host position all pages share one top-left
                    ' corner.
                    FormCDMA1X_FTM18Ptr.Top = FormCommon_6x00_TabPtr.Top + 28
                    FormCDMA1X_FTM18Ptr.Left = FormCommon_6x00_TabPtr.Left + 3
                    ' After this Show, FTM18 is the only page form this case leaves visible, since
                    ' the list above hid all 34.
                    FormCDMA1X_FTM18Ptr.Show()

                ' "FTM Common 3" shows FTM19.
                Case "FTM Common 3"

                    FormCommon_P2K_1Ptr.Hide()
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    FormCommon_NAM_1Ptr.Hide()
                    FormCommon_ETS_1Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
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
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    FormCDMA1X_FTM21Ptr.Hide()
                    ' Because the mode is set before Show, code FTM19 runs in its first Load
                    ' already sees "QC".
                    MasterMode = "QC"

                    ' For example, a host at Top 300 and Left 400 puts FTM19 at Top 328 and Left
                    ' 403.
                    FormCDMA1X_FTM19Ptr.Top = FormCommon_6x00_TabPtr.Top + 28
                    FormCDMA1X_FTM19Ptr.Left = FormCommon_6x00_TabPtr.Left + 3
                    FormCDMA1X_FTM19Ptr.Show()

                ' "FTM 10" shows FTM10.
                Case "FTM 10"

                    FormCommon_P2K_1Ptr.Hide()
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    FormCommon_NAM_1Ptr.Hide()
                    FormCommon_ETS_1Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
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
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    FormCDMA1X_FTM21Ptr.Hide()
                    MasterMode = "QC"

                    ' The tab Text "FTM 10" has a space before the number. This Case must keep
                    ' that space to match.
                    FormCDMA1X_FTM10Ptr.Top = FormCommon_6x00_TabPtr.Top + 28
                    FormCDMA1X_FTM10Ptr.Left = FormCommon_6x00_TabPtr.Left + 3
                    ' FTM10 becomes visible only after both coordinates are set, so it appears
                    ' straight at its place under the strip.
                    FormCDMA1X_FTM10Ptr.Show()

                ' "FTM GSM BER" shows FTM11, not one of the GSM forms FTM3 or FTM21.
                Case "FTM GSM BER"

                    FormCommon_P2K_1Ptr.Hide()
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    FormCommon_NAM_1Ptr.Hide()
                    FormCommon_ETS_1Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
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
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    FormCDMA1X_FTM21Ptr.Hide()
                    MasterMode = "QC"

                    ' FTM11 is placed with the same offsets as the other pages. With the host at
                    ' Top 120 and Left 15, it lands at Top 148 and Left 18.
                    FormCDMA1X_FTM11Ptr.Top = FormCommon_6x00_TabPtr.Top + 28
                    FormCDMA1X_FTM11Ptr.Left = FormCommon_6x00_TabPtr.Left + 3
                    ' A repeat click on "FTM GSM BER" hides FTM11, moves it to the host's current
                    ' position and shows it again. The result is the same as the first click,
                    ' apart from any position change of the host since then.
                    FormCDMA1X_FTM11Ptr.Show()

                ' "FTM WCDMA" shows FTM12.
                Case "FTM WCDMA"

                    FormCommon_P2K_1Ptr.Hide()
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    FormCommon_NAM_1Ptr.Hide()
                    FormCommon_ETS_1Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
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
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    FormCDMA1X_FTM21Ptr.Hide()
                    MasterMode = "QC"

                    ' FTM12 is moved while still hidden from the list above, so it never shows at
                    ' its old spot.
                    FormCDMA1X_FTM12Ptr.Top = FormCommon_6x00_TabPtr.Top + 28
                    FormCDMA1X_FTM12Ptr.Left = FormCommon_6x00_TabPtr.Left + 3
                    ' After this Show, MasterMode is already "QC" from the line above, which is
                    ' the value UpdateCommModePostTabChange will see after the Select.
                    FormCDMA1X_FTM12Ptr.Show()

                ' "FTM WCDMA BER" shows FTM13.
                Case "FTM WCDMA BER"

                    FormCommon_P2K_1Ptr.Hide()
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    FormCommon_NAM_1Ptr.Hide()
                    FormCommon_ETS_1Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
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
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    FormCDMA1X_FTM21Ptr.Hide()
                    MasterMode = "QC"

                    ' With the host at Top 10 and Left 10, FTM13 goes to Top 38 and Left 13.
                    FormCDMA1X_FTM13Ptr.Top = FormCommon_6x00_TabPtr.Top + 28
                    FormCDMA1X_FTM13Ptr.Left = FormCommon_6x00_TabPtr.Left + 3
                    ' Like every page here, FTM13 is shown modeless, so the rest of this handler,
                    ' including the logging checks, runs while it is on screen.
                    FormCDMA1X_FTM13Ptr.Show()

                ' "FTM Polar" shows FTM14.
                Case "FTM Polar"

                    FormCommon_P2K_1Ptr.Hide()
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    FormCommon_NAM_1Ptr.Hide()
                    FormCommon_ETS_1Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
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
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    FormCDMA1X_FTM21Ptr.Hide()
                    MasterMode = "QC"

                    ' FTM14 gets the host's position plus 28 down and 3 across. With the host at
                    ' Top 200 and Left 0, that is Top 228 and Left 3.
                    FormCDMA1X_FTM14Ptr.Top = FormCommon_6x00_TabPtr.Top + 28
                    FormCDMA1X_FTM14Ptr.Left = FormCommon_6x00_TabPtr.Left + 3
                    ' Only the form this case names is shown. Any other page that was open before
                    ' the change stays hidden by the list above.
                    FormCDMA1X_FTM14Ptr.Show()

                ' "FTM AGPS" shows FTM17.
                Case "FTM AGPS"

                    FormCommon_P2K_1Ptr.Hide()
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    FormCommon_NAM_1Ptr.Hide()
                    FormCommon_ETS_1Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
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
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    FormCDMA1X_FTM21Ptr.Hide()
                    MasterMode = "QC"

                    ' FTM17 is moved while hidden, so the move is not seen on screen.
                    FormCDMA1X_FTM17Ptr.Top = FormCommon_6x00_TabPtr.Top + 28
                    FormCDMA1X_FTM17Ptr.Left = FormCommon_6x00_TabPtr.Left + 3
                    ' With the mode already "QC" from the line above, FTM17's first Load, if this
                    ' is its first Show, sees "QC" rather than a leftover "P2K".
                    FormCDMA1X_FTM17Ptr.Show()

                ' "FTM GSM 1" shows FTM3.
                Case "FTM GSM 1"

                    FormCommon_P2K_1Ptr.Hide()
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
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
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    FormCDMA1X_FTM21Ptr.Hide()
                    MasterMode = "QC"

                    ' FTM3 is positioned from the host's current Top and Left, read at this
                    ' moment. With the host at Top 64 and Left 32, that is Top 92 and Left 35.
                    FormCDMA1X_FTM3Ptr.Top = FormCommon_6x00_TabPtr.Top + 28
                    FormCDMA1X_FTM3Ptr.Left = FormCommon_6x00_TabPtr.Left + 3
                    ' FTM3 keeps whatever its controls held when it was last hidden, because Hide
                    ' does not close the form.
                    FormCDMA1X_FTM3Ptr.Show()

                ' "FTM GSM 2" shows FTM21. No tab in this handler shows an FTM20 form.
                Case "FTM GSM 2"

                    FormCommon_P2K_1Ptr.Hide()
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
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
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    FormCDMA1X_FTM21Ptr.Hide()
                    MasterMode = "QC"

                    ' FTM21 takes the same offsets. With the host at Top 5 and Left 5, it lands at
                    ' Top 33 and Left 8.
                    FormCDMA1X_FTM21Ptr.Top = FormCommon_6x00_TabPtr.Top + 28
                    FormCDMA1X_FTM21Ptr.Left = FormCommon_6x00_TabPtr.Left + 3
                    ' After this Show, FTM21 is the page left visible for "FTM GSM 2".
                    FormCDMA1X_FTM21Ptr.Show()

                ' "FTM Audio" shows FTM4. In this case MasterMode is set after Show rather than
                ' before the placement.
                Case "FTM Audio"

                    FormCommon_P2K_1Ptr.Hide()
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    FormCommon_NAM_1Ptr.Hide()
                    FormCommon_ETS_1Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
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
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    FormCDMA1X_FTM21Ptr.Hide()

                    FormCDMA1X_FTM4Ptr.Top = FormCommon_6x00_TabPtr.Top + 28
                    FormCDMA1X_FTM4Ptr.Left = FormCommon_6x00_TabPtr.Left + 3
                    FormCDMA1X_FTM4Ptr.Show()
                    ' Here the assignment comes after Show, so code FTM4 runs while being shown,
                    ' such as its Load on first display, sees the previous MasterMode.
                    ' UpdateCommModePostTabChange still sees "QC", since it runs after the Select.
                    MasterMode = "QC"

                ' "FTM SER" shows FTM5. Its logging timer is still checked after the Select, so
                ' clicking this tab while logging ends the log.
                Case "FTM SER"

                    FormCommon_P2K_1Ptr.Hide()
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    FormCommon_NAM_1Ptr.Hide()
                    FormCommon_ETS_1Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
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
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    FormCDMA1X_FTM21Ptr.Hide()
                    MasterMode = "QC"

                    FormCDMA1X_FTM5Ptr.Top = FormCommon_6x00_TabPtr.Top + 28
                    FormCDMA1X_FTM5Ptr.Left = FormCommon_6x00_TabPtr.Left + 3
                    ' Show comes before the Timer1 check after the Select. FTM5 is therefore
                    ' already visible again when an active log on it is turned off.
                    FormCDMA1X_FTM5Ptr.Show()

                ' "FTM EVDO" shows FTM6, after making sure the chi-inverse lookup is loaded. Its
                ' logging timer is also checked after the Select.
                Case "FTM EVDO"

                    FormCommon_P2K_1Ptr.Hide()
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    FormCommon_NAM_1Ptr.Hide()
                    FormCommon_ETS_1Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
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
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    FormCDMA1X_FTM21Ptr.Hide()
                    ' The mode is set before LoadChiinvLookup and before Show, so both already see
                    ' "QC" if they read MasterMode.
                    MasterMode = "QC"

                    ' The chi-inverse lookup is loaded only while ChiinvLookupLoaded is False, and
                    ' before FTM6 is shown so the page has its table from the start. As with the
                    ' NV dropdowns, only the flag's current value decides whether the load runs
                    ' again.
                    If ChiinvLookupLoaded = False Then
                        ' A mouse pick runs the handler twice. If LoadChiinvLookup leaves
                        ' ChiinvLookupLoaded False, the lookup is loaded twice for one pick. If it
                        ' throws, control reaches the Catch and FTM6 is not shown for that run.
                        LoadChiinvLookup()
                    End If

                    ' FTM6 is placed only after LoadChiinvLookup has had its chance to run.
                    FormCDMA1X_FTM6Ptr.Top = FormCommon_6x00_TabPtr.Top + 28
                    ' With the host at Top 90 and Left 180, FTM6 goes to Top 118 and Left 183.
                    FormCDMA1X_FTM6Ptr.Left = FormCommon_6x00_TabPtr.Left + 3
                    ' After FTM6 is shown, the FTM6 Timer1 check below still runs. Picking "FTM
                    ' EVDO" while FTM6 is logging therefore ends that log with the page already
                    ' back on screen.
                    FormCDMA1X_FTM6Ptr.Show()

                ' "FTM WLAN" shows FTM7.
                Case "FTM WLAN"

                    FormCommon_P2K_1Ptr.Hide()
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    FormCommon_NAM_1Ptr.Hide()
                    FormCommon_ETS_1Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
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
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    FormCDMA1X_FTM21Ptr.Hide()
                    MasterMode = "QC"

                    ' FTM7 is moved while hidden and takes the same +28 and +3 offsets as every
                    ' page.
                    FormCDMA1X_FTM7Ptr.Top = FormCommon_6x00_TabPtr.Top + 28
                    FormCDMA1X_FTM7Ptr.Left = FormCommon_6x00_TabPtr.Left + 3
                    ' FTM7 is shown modeless and keeps the control values it had when it was last
                    ' hidden.
                    FormCDMA1X_FTM7Ptr.Show()

                ' "FTM Intelli" shows FTM8.
                Case "FTM Intelli"

                    FormCommon_P2K_1Ptr.Hide()
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    FormCommon_NAM_1Ptr.Hide()
                    FormCommon_ETS_1Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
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
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    FormCDMA1X_FTM21Ptr.Hide()
                    MasterMode = "QC"

                    ' With the host at Top 400 and Left 250, FTM8 goes to Top 428 and Left 253.
                    FormCDMA1X_FTM8Ptr.Top = FormCommon_6x00_TabPtr.Top + 28
                    FormCDMA1X_FTM8Ptr.Left = FormCommon_6x00_TabPtr.Left + 3
                    ' FTM8 is the only page this case shows. Its tab Text "FTM Intelli" must match
                    ' this Case exactly.
                    FormCDMA1X_FTM8Ptr.Show()

                ' "FTM MediaFlo" shows FTM9. The "Diag MediaFlo" tab shows Diag4 instead.
                Case "FTM MediaFlo"

                    FormCommon_P2K_1Ptr.Hide()
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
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
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    FormCDMA1X_FTM21Ptr.Hide()
                    MasterMode = "QC"

                    ' FTM9 is positioned from the host's Top and Left read here, not from
                    ' TabMain's own coordinates.
                    FormCDMA1X_FTM9Ptr.Top = FormCommon_6x00_TabPtr.Top + 28
                    FormCDMA1X_FTM9Ptr.Left = FormCommon_6x00_TabPtr.Left + 3
                    ' With MasterMode already "QC", FTM9 is shown. A later pick of "Diag MediaFlo"
                    ' hides it again through that case's hide list.
                    FormCDMA1X_FTM9Ptr.Show()

                ' "FTM MediaFlo NS" shows FTM15.
                Case "FTM MediaFlo NS"

                    FormCommon_P2K_1Ptr.Hide()
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    FormCommon_NAM_1Ptr.Hide()
                    FormCommon_ETS_1Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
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
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    FormCDMA1X_FTM21Ptr.Hide()
                    MasterMode = "QC"

                    ' With the host at Top 30 and Left 30, FTM15 goes to Top 58 and Left 33.
                    FormCDMA1X_FTM15Ptr.Top = FormCommon_6x00_TabPtr.Top + 28
                    FormCDMA1X_FTM15Ptr.Left = FormCommon_6x00_TabPtr.Left + 3
                    ' A repeat click of "FTM MediaFlo NS" hides FTM15 and shows it again at the
                    ' same place, as long as the host has not moved.
                    FormCDMA1X_FTM15Ptr.Show()

                ' "FTM BT" shows FTM16.
                Case "FTM BT"

                    FormCommon_P2K_1Ptr.Hide()
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    FormCommon_NAM_1Ptr.Hide()
                    FormCommon_ETS_1Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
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
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    FormCDMA1X_FTM21Ptr.Hide()
                    MasterMode = "QC"

                    ' FTM16 is moved while hidden, so it appears directly at its place under the
                    ' strip.
                    FormCDMA1X_FTM16Ptr.Top = FormCommon_6x00_TabPtr.Top + 28
                    FormCDMA1X_FTM16Ptr.Left = FormCommon_6x00_TabPtr.Left + 3
                    ' FTM16 is shown modeless, and the handler goes on to the logging checks and
                    ' the comm-mode update.
                    FormCDMA1X_FTM16Ptr.Show()

                ' "P2K 1" shows FormCommon_P2K_1 and switches MasterMode to "P2K".
                Case "P2K 1"

                    FormCommon_P2K_1Ptr.Hide()
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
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
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    FormCDMA1X_FTM21Ptr.Hide()

                    ' P2K_1 is positioned like the FTM and Diag pages. With the host at Top 100
                    ' and Left 100, it lands at Top 128 and Left 103.
                    FormCommon_P2K_1Ptr.Top = FormCommon_6x00_TabPtr.Top + 28
                    FormCommon_P2K_1Ptr.Left = FormCommon_6x00_TabPtr.Left + 3
                    ' MasterMode becomes "P2K" only after this Show. Coming from an FTM or Diag
                    ' tab, code P2K_1 runs in its first Load therefore still sees "QC".
                    FormCommon_P2K_1Ptr.Show()
                    ' The P2K tabs are the only ones that set "P2K". Any tab change away from them
                    ' sets "QC" again.
                    MasterMode = "P2K"

                ' "P2K 2" shows FormCommon_P2K_2 in "P2K" mode.
                Case "P2K 2"

                    FormCommon_P2K_1Ptr.Hide()
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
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
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    FormCDMA1X_FTM21Ptr.Hide()

                    FormCommon_P2K_2Ptr.Top = FormCommon_6x00_TabPtr.Top + 28
                    FormCommon_P2K_2Ptr.Left = FormCommon_6x00_TabPtr.Left + 3
                    FormCommon_P2K_2Ptr.Show()
                    ' Moving from one P2K tab to another writes "P2K" again, so the mode stays the
                    ' same between P2K tabs. UpdateCommModePostTabChange is still called after the
                    ' Select for that change.
                    MasterMode = "P2K"

                ' "P2K 3" shows FormCommon_P2K_3 in "P2K" mode.
                Case "P2K 3"

                    FormCommon_P2K_1Ptr.Hide()
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    FormCommon_NAM_1Ptr.Hide()
                    FormCommon_ETS_1Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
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
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    FormCDMA1X_FTM21Ptr.Hide()

                    ' With the host at Top 12 and Left 700, P2K_3 goes to Top 40 and Left 703.
                    FormCommon_P2K_3Ptr.Top = FormCommon_6x00_TabPtr.Top + 28
                    FormCommon_P2K_3Ptr.Left = FormCommon_6x00_TabPtr.Left + 3
                    FormCommon_P2K_3Ptr.Show()
                    ' "P2K" is set after Show here, as in all six P2K cases. Code in P2K_3 that
                    ' runs during Show sees the mode from the previous tab.
                    MasterMode = "P2K"

                ' "P2K 4" shows FormCommon_P2K_4 in "P2K" mode.
                Case "P2K 4"

                    FormCommon_P2K_1Ptr.Hide()
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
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
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    FormCDMA1X_FTM21Ptr.Hide()

                    FormCommon_P2K_4Ptr.Top = FormCommon_6x00_TabPtr.Top + 28
                    FormCommon_P2K_4Ptr.Left = FormCommon_6x00_TabPtr.Left + 3
                    ' P2K_4 is moved while hidden, so it never appears at its previous spot.
                    FormCommon_P2K_4Ptr.Show()
                    MasterMode = "P2K"

                ' "P2K 5" shows FormCommon_P2K_5 in "P2K" mode.
                Case "P2K 5"

                    FormCommon_P2K_1Ptr.Hide()
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    FormCommon_NAM_1Ptr.Hide()
                    FormCommon_ETS_1Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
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
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    FormCDMA1X_FTM21Ptr.Hide()

                    ' With the host at Top 256 and Left 128, P2K_5 goes to Top 284 and Left 131.
                    FormCommon_P2K_5Ptr.Top = FormCommon_6x00_TabPtr.Top + 28
                    FormCommon_P2K_5Ptr.Left = FormCommon_6x00_TabPtr.Left + 3
                    FormCommon_P2K_5Ptr.Show()
                    ' After this line, MasterMode is "P2K", which is what
                    ' UpdateCommModePostTabChange reads after the Select.
                    MasterMode = "P2K"

                ' "P2K 6" shows FormCommon_P2K_6 in "P2K" mode.
                Case "P2K 6"

                    FormCommon_P2K_1Ptr.Hide()
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    FormCommon_NAM_1Ptr.Hide()
                    FormCommon_ETS_1Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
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
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    FormCDMA1X_FTM21Ptr.Hide()

                    ' P2K_6 takes the same offsets as the other P2K pages, so all six P2K pages
                    ' share the same corner for a given host position.
                    FormCommon_P2K_6Ptr.Top = FormCommon_6x00_TabPtr.Top + 28
                    FormCommon_P2K_6Ptr.Left = FormCommon_6x00_TabPtr.Left + 3
                    FormCommon_P2K_6Ptr.Show()
                    ' "P2K 6" is the last of the six tabs that set "P2K". Any later change to a
                    ' matched non-P2K tab sets "QC" again.
                    MasterMode = "P2K"

                ' "Diag CDMA" shows Diag1.
                Case "Diag CDMA"

                    FormCommon_P2K_1Ptr.Hide()
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    FormCommon_NAM_1Ptr.Hide()
                    FormCommon_ETS_1Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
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
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    FormCDMA1X_FTM21Ptr.Hide()

                    FormCDMA1X_Diag1Ptr.Top = FormCommon_6x00_TabPtr.Top + 28
                    FormCDMA1X_Diag1Ptr.Left = FormCommon_6x00_TabPtr.Left + 3
                    ' Diag1 is moved while hidden. With the host at Top 70 and Left 40, it lands
                    ' at Top 98 and Left 43.
                    FormCDMA1X_Diag1Ptr.Show()
                    ' In the Diag cases the mode is set after Show, so Diag1's first Load sees the
                    ' mode left by the previous tab.
                    MasterMode = "QC"

                ' "Diag GSM" shows Diag2.
                Case "Diag GSM"

                    FormCommon_P2K_1Ptr.Hide()
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    FormCommon_NAM_1Ptr.Hide()
                    FormCommon_ETS_1Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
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
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    FormCDMA1X_FTM21Ptr.Hide()

                    FormCDMA1X_Diag2Ptr.Top = FormCommon_6x00_TabPtr.Top + 28
                    FormCDMA1X_Diag2Ptr.Left = FormCommon_6x00_TabPtr.Left + 3
                    ' Diag2 is shown modeless at the host's current position plus 28 down and 3
                    ' across, and keeps its control values from its last visit.
                    FormCDMA1X_Diag2Ptr.Show()
                    MasterMode = "QC"

                ' "Diag Memory" shows Diag3 and refills its address boxes from the registry before
                ' showing it.
                Case "Diag Memory"

                    FormCommon_P2K_1Ptr.Hide()
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    FormCommon_NAM_1Ptr.Hide()
                    FormCommon_ETS_1Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    ' Diag3 is hidden while its text boxes are refilled, then shown again below
                    ' with the restored values.
                    FormCDMA1X_Diag3Ptr.Hide()
                    ' The order of the hides does not matter here either, because all 34 finish
                    ' before the address boxes are refilled and Diag3 is shown.
                    FormCDMA1X_Diag4Ptr.Hide()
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
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    FormCDMA1X_FTM21Ptr.Hide()

                    ' This restores the twenty addresses saved at the top of this handler, using
                    ' the same "RadioComm"/"Settings"/"MEMORYADDRESSn" keys. Key n must match
                    ' txtAddress n on both sides, or values move between boxes. A key that was
                    ' never saved comes back as the "" default, so on first use every box is
                    ' blank.
                    FormCDMA1X_Diag3Ptr.txtAddress1.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS1", "")
                    ' Each read uses the same section and key names as the save at the top of this
                    ' handler, so the value read back is the last one that save wrote.
                    FormCDMA1X_Diag3Ptr.txtAddress2.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS2", "")
                    FormCDMA1X_Diag3Ptr.txtAddress3.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS3", "")
                    FormCDMA1X_Diag3Ptr.txtAddress4.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS4", "")
                    FormCDMA1X_Diag3Ptr.txtAddress5.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS5", "")
                    FormCDMA1X_Diag3Ptr.txtAddress6.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS6", "")
                    FormCDMA1X_Diag3Ptr.txtAddress7.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS7", "")
                    FormCDMA1X_Diag3Ptr.txtAddress8.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS8", "")
                    FormCDMA1X_Diag3Ptr.txtAddress9.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS9", "")
                    FormCDMA1X_Diag3Ptr.txtAddress10.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS10", "")
                    ' If the user is on "Diag Memory", types into a box and clicks the same tab
                    ' again, the save at the top writes the typed text first. These reads then
                    ' bring that same text back, so nothing typed is lost on a repeat click.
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
                    ' The flag is set only after all twenty reads have succeeded. If a read
                    ' throws, control reaches the Catch with the flag still False, and the save at
                    ' the top of the handler stays off until a later visit completes the load.
                    MemoryAddressesLoaded = True

                    ' Diag3 is placed only after all twenty boxes are refilled, so it never
                    ' appears with stale addresses.
                    FormCDMA1X_Diag3Ptr.Top = FormCommon_6x00_TabPtr.Top + 28
                    ' With the host at Top 20 and Left 20, Diag3 goes to Top 48 and Left 23.
                    FormCDMA1X_Diag3Ptr.Left = FormCommon_6x00_TabPtr.Left + 3
                    ' Diag3 becomes visible only now, after its boxes hold the stored addresses
                    ' and the flag allows them to be saved on the next change.
                    FormCDMA1X_Diag3Ptr.Show()
                    ' The mode is set after Show here too, so a first Load of Diag3 sees the
                    ' previous mode. The comm-mode update after the Select sees "QC".
                    MasterMode = "QC"

                ' "Diag MediaFlo" shows Diag4.
                Case "Diag MediaFlo"

                    FormCommon_P2K_1Ptr.Hide()
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    FormCommon_NAM_1Ptr.Hide()
                    FormCommon_ETS_1Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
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
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    FormCDMA1X_FTM21Ptr.Hide()

                    FormCDMA1X_Diag4Ptr.Top = FormCommon_6x00_TabPtr.Top + 28
                    FormCDMA1X_Diag4Ptr.Left = FormCommon_6x00_TabPtr.Left + 3
                    ' Diag4 is shown modeless, after being moved while hidden, and keeps its
                    ' control values between visits.
                    FormCDMA1X_Diag4Ptr.Show()
                    MasterMode = "QC"

                ' "Tests (FTM)" shows FTM_Tests1.
                Case "Tests (FTM)"

                    FormCommon_P2K_1Ptr.Hide()
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    FormCommon_NAM_1Ptr.Hide()
                    FormCommon_ETS_1Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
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
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    FormCDMA1X_FTM21Ptr.Hide()

                    ' The Case label "Tests (FTM)" includes the parentheses and the space before
                    ' them, and must match the tab Text exactly.
                    FormCDMA1X_FTM_Tests1Ptr.Top = FormCommon_6x00_TabPtr.Top + 28
                    FormCDMA1X_FTM_Tests1Ptr.Left = FormCommon_6x00_TabPtr.Left + 3
                    ' With the host at Top 0 and Left 0, FTM_Tests1 appears at Top 28 and Left 3.
                    FormCDMA1X_FTM_Tests1Ptr.Show()
                    MasterMode = "QC"

                ' "Updates" shows FormRCUpdates in "QC" mode.
                Case "Updates"

                    FormCommon_P2K_1Ptr.Hide()
                    FormCommon_P2K_2Ptr.Hide()
                    FormCommon_P2K_3Ptr.Hide()
                    FormCommon_P2K_4Ptr.Hide()
                    FormCommon_P2K_5Ptr.Hide()
                    FormCommon_P2K_6Ptr.Hide()
                    FormRCUpdatesPtr.Hide()
                    FormCDMA1X_Diag1Ptr.Hide()
                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()
                    FormCDMA1X_Diag4Ptr.Hide()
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
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM15Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()
                    FormCDMA1X_FTM21Ptr.Hide()

                    ' FormRCUpdates is also in the hide list above, so it is hidden and then shown
                    ' again here, the same as the other pages.
                    FormRCUpdatesPtr.Top = FormCommon_6x00_TabPtr.Top + 28
                    ' With the host at Top 150 and Left 300, FormRCUpdates lands at Top 178 and
                    ' Left 303.
                    FormRCUpdatesPtr.Left = FormCommon_6x00_TabPtr.Left + 3
                    FormRCUpdatesPtr.Show()
                    ' "Updates" sets "QC" like the FTM and Diag tabs. Coming from a P2K tab, it
                    ' switches the mode back before UpdateCommModePostTabChange runs.
                    MasterMode = "QC"

            End Select

            ' These checks run after the new page is shown, whatever tab was picked. An active log
            ' on FTM5 ("FTM SER") or FTM6 ("FTM EVDO") is ended by any tab change, including a
            ' click on that same tab. Timer1.Enabled is tested first so the disable handler only
            ' runs while logging is actually on.
            If FormCDMA1X_FTM5Ptr.Timer1.Enabled = True Then
                ' cmdDisableLogging_Click is called directly, with this host form as sender and a
                ' new empty EventArgs. That handler runs as if its button had been clicked, but it
                ' sees Me rather than the button as sender.
                FormCDMA1X_FTM5Ptr.cmdDisableLogging_Click(Me, New System.EventArgs())
            End If

            ' The same rule as the FTM5 check above, applied to the FTM6 logging timer.
            If FormCDMA1X_FTM6Ptr.Timer1.Enabled = True Then
                ' FTM6 is checked whether or not FTM5 was stopped above, so one tab change can end
                ' both logs.
                FormCDMA1X_FTM6Ptr.cmdDisableLogging_Click(Me, New System.EventArgs())
            End If

            ' This runs after the Select, so it sees the MasterMode value the chosen case has just
            ' set: "P2K" for the six P2K tabs and "QC" for every other matched tab.
            UpdateCommModePostTabChange()

            ' Focus goes back to the tab strip after another form has been shown, so arrow keys
            ' keep changing tabs. Each such change comes back into this handler through
            ' SelectedIndexChanged.
            TabMain.Focus()

        Catch ex As Exception
            ' Any exception from a step above, such as a page form reference that is Nothing or a
            ' sender without SelectedTab, ends the handler here. The remaining steps are skipped
            ' for that change, including stopping the logging timers and updating the comm mode.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

End Class
