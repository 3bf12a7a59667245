' Shows exactly one of twenty-two child forms over this tabbed form whenever the selected tab
' changes, and picks that form by the tab's caption text alone. One handler does all the work in
' order. It first writes the twenty memory-address boxes of the Diag3 form to per-user settings
' once they have been loaded. It then hides every child form, places the chosen one at a fixed
' offset from the form behind Form3GSM_7201_TabPtr and shows it. Each branch also sets the shared
' MasterMode to QC or P2K, and the handler ends by calling UpdateCommModePostTabChange after the
' new mode is in place. Option Strict Off is what lets the late-bound sender.SelectedTab call
' compile.
Option Strict Off
Option Explicit On
''' <summary>
''' Apart from MemoryAddressesLoaded, everything the handler changes is reached by name rather than
''' through Me: the child forms behind the ...Ptr variables, Form3GSM_7201_TabPtr for placement,
''' MasterMode and NV_Selections_Loaded. So one tab change here has effects across the whole
''' program, not just on this form.
''' </summary>
Public Class Form3GSM_7201_Tab
	Inherits System.Windows.Forms.Form

    ' Set once the Diag Memory case has filled the address boxes from settings.
    Private MemoryAddressesLoaded As Boolean = False

    ''' <summary>
    ''' InitializeComponent builds TabMain, and the Handles clause on TabMain_Click binds to that
    ''' control's SelectedIndexChanged. The handler can therefore fire as soon as the selected index
    ''' changes after construction.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Runs on SelectedIndexChanged, so it fires on every change of the selected tab, whether the
    ''' index changes by mouse, keyboard or code, but not when the tab already selected is clicked
    ''' again. The steps have a fixed order: save addresses, read the caption, hide all and show
    ''' one, set MasterMode, call UpdateCommModePostTabChange, then focus. The save must come before
    ''' the Select so the Diag Memory branch reads back what was just written.
    ''' </summary>
    Public Sub TabMain_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabMain.SelectedIndexChanged

        ' One Try wraps every step. A failure part way through therefore leaves the forms hidden
        ' so far still hidden and the target form not shown.
        Try

            ' Holds the caption of the newly selected tab. The caption, not the tab's index or
            ' name, is the only key the Select Case below uses to choose a branch.
            Dim MenuSelection As String
            MenuSelection = ""
            ' These twenty writes run on every tab change, before anything is hidden, once the Diag
            ' Memory branch has first filled the boxes from settings. The
            ' key names MEMORYADDRESS1 to MEMORYADDRESS20 must stay identical to the ones read
            ' back in the Diag Memory branch. SaveSetting keeps them per user under application
            ' RadioComm, section Settings.
            If MemoryAddressesLoaded Then
            ' Each value is read straight from the Diag3 form's text box whether that form is
            ' visible or hidden, since Hide keeps a form's controls and their Text. Nothing checks
            ' the text first, so an empty box stores an empty string under its key.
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

            ' sender is late-bound here, and because Handles names only TabMain it is TabMain. If
            ' no tab is selected, SelectedTab is Nothing and reading Text throws into the Catch,
            ' after the address save above has already run.
            MenuSelection = sender.SelectedTab.Text

            ' Captions are compared as whole strings and there is no Case Else. A tab whose text
            ' matches none of these, including one renamed in the designer, hides nothing, shows
            ' nothing and leaves MasterMode as it was, while the save above and the calls after
            ' End Select still run.
            Select Case MenuSelection
                ' FTM Common 1 shows FTM2 in QC mode. It is the only branch that also calls
                ' LoadNVDropDowns.
                Case "FTM Common 1"
                    ' Every branch hides the same twenty-two forms, including the one it is about
                    ' to show, so exactly one child is visible afterwards whichever was showing
                    ' before. A new child form has to be added to this list in every branch, or it
                    ' stays on screen under or over the next one.
                    Form3GSM_GSM_1Ptr.Hide()
                    Form3GSM_GSM_2Ptr.Hide()
                    Form3GSM_GSM_3Ptr.Hide()
                    Form3GSM_GSM_4Ptr.Hide()

                    Form3GSM_WCDMA_1Ptr.Hide()
                    Form3GSM_CIT_1Ptr.Hide()
                    Form3GSM_CIT_2Ptr.Hide()

                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()

                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    ' Here MasterMode is set before LoadNVDropDowns and before Show, so both
                    ' already run with QC in place.
                    MasterMode = "QC"

                    ' No other branch calls LoadNVDropDowns. It is skipped whenever
                    ' NV_Selections_Loaded is already True when this tab is chosen.
                    If NV_Selections_Loaded = False Then
                        LoadNVDropDowns()
                    End If

                    ' Every branch places its child at the tab form's Top plus 28 and Left plus 3.
                    ' For example, with Form3GSM_7201_TabPtr at Top 100, Left 200, the child lands
                    ' at Top 128, Left 203. The values are read at switch time, so they follow
                    ' wherever that form sits at that moment.
                    FormCDMA1X_FTM2Ptr.Top = Form3GSM_7201_TabPtr.Top + 28
                    FormCDMA1X_FTM2Ptr.Left = Form3GSM_7201_TabPtr.Left + 3
                    FormCDMA1X_FTM2Ptr.Show()

                ' FTM Common 2 shows FTM18, not the next number after FTM2. The form numbers do
                ' not follow the caption order, so the pairing has to be read from each branch.
                Case "FTM Common 2"
                    Form3GSM_GSM_1Ptr.Hide()
                    Form3GSM_GSM_2Ptr.Hide()
                    Form3GSM_GSM_3Ptr.Hide()
                    Form3GSM_GSM_4Ptr.Hide()

                    Form3GSM_WCDMA_1Ptr.Hide()
                    Form3GSM_CIT_1Ptr.Hide()
                    Form3GSM_CIT_2Ptr.Hide()

                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()

                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    ' The mode is set before the position and Show, the same as in the Common 1
                    ' branch.
                    MasterMode = "QC"

                    FormCDMA1X_FTM18Ptr.Top = Form3GSM_7201_TabPtr.Top + 28
                    FormCDMA1X_FTM18Ptr.Left = Form3GSM_7201_TabPtr.Left + 3
                    FormCDMA1X_FTM18Ptr.Show()

                ' FTM Common 3 shows FTM19 in QC mode.
                Case "FTM Common 3"
                    Form3GSM_GSM_1Ptr.Hide()
                    Form3GSM_GSM_2Ptr.Hide()
                    Form3GSM_GSM_3Ptr.Hide()
                    Form3GSM_GSM_4Ptr.Hide()

                    Form3GSM_WCDMA_1Ptr.Hide()
                    Form3GSM_CIT_1Ptr.Hide()
                    Form3GSM_CIT_2Ptr.Hide()

                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()

                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    MasterMode = "QC"

                    FormCDMA1X_FTM19Ptr.Top = Form3GSM_7201_TabPtr.Top + 28
                    FormCDMA1X_FTM19Ptr.Left = Form3GSM_7201_TabPtr.Left + 3
                    FormCDMA1X_FTM19Ptr.Show()

                ' FTM GSM shows FTM3. Like all twelve FTM branches it selects QC.
                Case "FTM GSM"
                    Form3GSM_GSM_1Ptr.Hide()
                    Form3GSM_GSM_2Ptr.Hide()
                    Form3GSM_GSM_3Ptr.Hide()
                    Form3GSM_GSM_4Ptr.Hide()

                    Form3GSM_WCDMA_1Ptr.Hide()
                    Form3GSM_CIT_1Ptr.Hide()
                    Form3GSM_CIT_2Ptr.Hide()

                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()

                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    MasterMode = "QC"

                    FormCDMA1X_FTM3Ptr.Top = Form3GSM_7201_TabPtr.Top + 28
                    FormCDMA1X_FTM3Ptr.Left = Form3GSM_7201_TabPtr.Left + 3
                    FormCDMA1X_FTM3Ptr.Show()

                ' FTM Audio shows FTM20, the form listed third in the hide block.
                Case "FTM Audio"
                    Form3GSM_GSM_1Ptr.Hide()
                    Form3GSM_GSM_2Ptr.Hide()
                    Form3GSM_GSM_3Ptr.Hide()
                    Form3GSM_GSM_4Ptr.Hide()

                    Form3GSM_WCDMA_1Ptr.Hide()
                    Form3GSM_CIT_1Ptr.Hide()
                    Form3GSM_CIT_2Ptr.Hide()

                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()

                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_FTM20Ptr.Top = Form3GSM_7201_TabPtr.Top + 28
                    FormCDMA1X_FTM20Ptr.Left = Form3GSM_7201_TabPtr.Left + 3
                    FormCDMA1X_FTM20Ptr.Show()

                    ' Unlike the other FTM branches, MasterMode changes only after FTM20's Show.
                    ' Anything Show raises synchronously therefore still sees the previous tab's
                    ' mode.
                    MasterMode = "QC"

                ' FTM 10 shows FTM10, which is one of the few captions whose number matches its
                ' form.
                Case "FTM 10"
                    Form3GSM_GSM_1Ptr.Hide()
                    Form3GSM_GSM_2Ptr.Hide()
                    Form3GSM_GSM_3Ptr.Hide()
                    Form3GSM_GSM_4Ptr.Hide()

                    Form3GSM_WCDMA_1Ptr.Hide()
                    Form3GSM_CIT_1Ptr.Hide()
                    Form3GSM_CIT_2Ptr.Hide()

                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()

                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    MasterMode = "QC"

                    FormCDMA1X_FTM10Ptr.Top = Form3GSM_7201_TabPtr.Top + 28
                    FormCDMA1X_FTM10Ptr.Left = Form3GSM_7201_TabPtr.Left + 3
                    FormCDMA1X_FTM10Ptr.Show()

                ' FTM GSM BER shows FTM11 in QC mode.
                Case "FTM GSM BER"
                    Form3GSM_GSM_1Ptr.Hide()
                    Form3GSM_GSM_2Ptr.Hide()
                    Form3GSM_GSM_3Ptr.Hide()
                    Form3GSM_GSM_4Ptr.Hide()

                    Form3GSM_WCDMA_1Ptr.Hide()
                    Form3GSM_CIT_1Ptr.Hide()
                    Form3GSM_CIT_2Ptr.Hide()

                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()

                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    MasterMode = "QC"

                    FormCDMA1X_FTM11Ptr.Top = Form3GSM_7201_TabPtr.Top + 28
                    FormCDMA1X_FTM11Ptr.Left = Form3GSM_7201_TabPtr.Left + 3
                    FormCDMA1X_FTM11Ptr.Show()

                ' FTM WCDMA shows FTM12 in QC mode.
                Case "FTM WCDMA"
                    Form3GSM_GSM_1Ptr.Hide()
                    Form3GSM_GSM_2Ptr.Hide()
                    Form3GSM_GSM_3Ptr.Hide()
                    Form3GSM_GSM_4Ptr.Hide()

                    Form3GSM_WCDMA_1Ptr.Hide()
                    Form3GSM_CIT_1Ptr.Hide()
                    Form3GSM_CIT_2Ptr.Hide()

                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()

                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    MasterMode = "QC"

                    FormCDMA1X_FTM12Ptr.Top = Form3GSM_7201_TabPtr.Top + 28
                    FormCDMA1X_FTM12Ptr.Left = Form3GSM_7201_TabPtr.Left + 3
                    FormCDMA1X_FTM12Ptr.Show()

                ' FTM WCDMA BER shows FTM13 in QC mode.
                Case "FTM WCDMA BER"
                    Form3GSM_GSM_1Ptr.Hide()
                    Form3GSM_GSM_2Ptr.Hide()
                    Form3GSM_GSM_3Ptr.Hide()
                    Form3GSM_GSM_4Ptr.Hide()

                    Form3GSM_WCDMA_1Ptr.Hide()
                    Form3GSM_CIT_1Ptr.Hide()
                    Form3GSM_CIT_2Ptr.Hide()

                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()

                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    MasterMode = "QC"

                    FormCDMA1X_FTM13Ptr.Top = Form3GSM_7201_TabPtr.Top + 28
                    FormCDMA1X_FTM13Ptr.Left = Form3GSM_7201_TabPtr.Left + 3
                    FormCDMA1X_FTM13Ptr.Show()

                ' FTM Polar shows FTM14 in QC mode.
                Case "FTM Polar"
                    Form3GSM_GSM_1Ptr.Hide()
                    Form3GSM_GSM_2Ptr.Hide()
                    Form3GSM_GSM_3Ptr.Hide()
                    Form3GSM_GSM_4Ptr.Hide()

                    Form3GSM_WCDMA_1Ptr.Hide()
                    Form3GSM_CIT_1Ptr.Hide()
                    Form3GSM_CIT_2Ptr.Hide()

                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()

                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    MasterMode = "QC"

                    FormCDMA1X_FTM14Ptr.Top = Form3GSM_7201_TabPtr.Top + 28
                    FormCDMA1X_FTM14Ptr.Left = Form3GSM_7201_TabPtr.Left + 3
                    FormCDMA1X_FTM14Ptr.Show()

                ' FTM BT shows FTM16 in QC mode.
                Case "FTM BT"
                    Form3GSM_GSM_1Ptr.Hide()
                    Form3GSM_GSM_2Ptr.Hide()
                    Form3GSM_GSM_3Ptr.Hide()
                    Form3GSM_GSM_4Ptr.Hide()

                    Form3GSM_WCDMA_1Ptr.Hide()
                    Form3GSM_CIT_1Ptr.Hide()
                    Form3GSM_CIT_2Ptr.Hide()

                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()

                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    MasterMode = "QC"

                    FormCDMA1X_FTM16Ptr.Top = Form3GSM_7201_TabPtr.Top + 28
                    FormCDMA1X_FTM16Ptr.Left = Form3GSM_7201_TabPtr.Left + 3
                    FormCDMA1X_FTM16Ptr.Show()

                ' FTM AGPS shows FTM17 in QC mode. It is the last of the twelve FTM branches.
                Case "FTM AGPS"
                    Form3GSM_GSM_1Ptr.Hide()
                    Form3GSM_GSM_2Ptr.Hide()
                    Form3GSM_GSM_3Ptr.Hide()
                    Form3GSM_GSM_4Ptr.Hide()

                    Form3GSM_WCDMA_1Ptr.Hide()
                    Form3GSM_CIT_1Ptr.Hide()
                    Form3GSM_CIT_2Ptr.Hide()

                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()

                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    MasterMode = "QC"

                    FormCDMA1X_FTM17Ptr.Top = Form3GSM_7201_TabPtr.Top + 28
                    FormCDMA1X_FTM17Ptr.Left = Form3GSM_7201_TabPtr.Left + 3
                    FormCDMA1X_FTM17Ptr.Show()

                ' GSM 1 shows Form3GSM_GSM_1 and is the first of seven branches (GSM 1 to 4, WCDMA
                ' 1, CIT 1 and 2) that select P2K. The other fifteen select QC.
                Case "GSM 1"
                    Form3GSM_GSM_1Ptr.Hide()
                    Form3GSM_GSM_2Ptr.Hide()
                    Form3GSM_GSM_3Ptr.Hide()
                    Form3GSM_GSM_4Ptr.Hide()

                    Form3GSM_WCDMA_1Ptr.Hide()
                    Form3GSM_CIT_1Ptr.Hide()
                    Form3GSM_CIT_2Ptr.Hide()

                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()

                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    Form3GSM_GSM_1Ptr.Top = Form3GSM_7201_TabPtr.Top + 28
                    Form3GSM_GSM_1Ptr.Left = Form3GSM_7201_TabPtr.Left + 3
                    Form3GSM_GSM_1Ptr.Show()

                    ' In all seven P2K branches the mode is set after Show. Handlers that Show
                    ' raises synchronously see the previous tab's mode, which may be QC.
                    MasterMode = "P2K"

                ' GSM 2 shows Form3GSM_GSM_2 in P2K mode, with the same offsets as every other
                ' branch.
                Case "GSM 2"
                    Form3GSM_GSM_1Ptr.Hide()
                    Form3GSM_GSM_2Ptr.Hide()
                    Form3GSM_GSM_3Ptr.Hide()
                    Form3GSM_GSM_4Ptr.Hide()

                    Form3GSM_WCDMA_1Ptr.Hide()
                    Form3GSM_CIT_1Ptr.Hide()
                    Form3GSM_CIT_2Ptr.Hide()

                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()

                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    Form3GSM_GSM_2Ptr.Top = Form3GSM_7201_TabPtr.Top + 28
                    Form3GSM_GSM_2Ptr.Left = Form3GSM_7201_TabPtr.Left + 3
                    Form3GSM_GSM_2Ptr.Show()

                    MasterMode = "P2K"

                ' GSM 3 shows Form3GSM_GSM_3 in P2K mode.
                Case "GSM 3"
                    Form3GSM_GSM_1Ptr.Hide()
                    Form3GSM_GSM_2Ptr.Hide()
                    Form3GSM_GSM_3Ptr.Hide()
                    Form3GSM_GSM_4Ptr.Hide()

                    Form3GSM_WCDMA_1Ptr.Hide()
                    Form3GSM_CIT_1Ptr.Hide()
                    Form3GSM_CIT_2Ptr.Hide()

                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()

                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    Form3GSM_GSM_3Ptr.Top = Form3GSM_7201_TabPtr.Top + 28
                    Form3GSM_GSM_3Ptr.Left = Form3GSM_7201_TabPtr.Left + 3
                    Form3GSM_GSM_3Ptr.Show()

                    MasterMode = "P2K"

                ' GSM 4 shows Form3GSM_GSM_4 in P2K mode.
                Case "GSM 4"
                    Form3GSM_GSM_1Ptr.Hide()
                    Form3GSM_GSM_2Ptr.Hide()
                    Form3GSM_GSM_3Ptr.Hide()
                    Form3GSM_GSM_4Ptr.Hide()

                    Form3GSM_WCDMA_1Ptr.Hide()
                    Form3GSM_CIT_1Ptr.Hide()
                    Form3GSM_CIT_2Ptr.Hide()

                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()

                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    Form3GSM_GSM_4Ptr.Top = Form3GSM_7201_TabPtr.Top + 28
                    Form3GSM_GSM_4Ptr.Left = Form3GSM_7201_TabPtr.Left + 3
                    Form3GSM_GSM_4Ptr.Show()

                    MasterMode = "P2K"

                ' WCDMA 1 shows Form3GSM_WCDMA_1. Although the caption differs from the GSM tabs,
                ' it selects P2K like them.
                Case "WCDMA 1"
                    Form3GSM_GSM_1Ptr.Hide()
                    Form3GSM_GSM_2Ptr.Hide()
                    Form3GSM_GSM_3Ptr.Hide()
                    Form3GSM_GSM_4Ptr.Hide()

                    Form3GSM_WCDMA_1Ptr.Hide()
                    Form3GSM_CIT_1Ptr.Hide()
                    Form3GSM_CIT_2Ptr.Hide()

                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()

                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    Form3GSM_WCDMA_1Ptr.Top = Form3GSM_7201_TabPtr.Top + 28
                    Form3GSM_WCDMA_1Ptr.Left = Form3GSM_7201_TabPtr.Left + 3
                    Form3GSM_WCDMA_1Ptr.Show()

                    MasterMode = "P2K"

                ' CIT 1 shows Form3GSM_CIT_1 in P2K mode.
                Case "CIT 1"
                    Form3GSM_GSM_1Ptr.Hide()
                    Form3GSM_GSM_2Ptr.Hide()
                    Form3GSM_GSM_3Ptr.Hide()
                    Form3GSM_GSM_4Ptr.Hide()

                    Form3GSM_WCDMA_1Ptr.Hide()
                    Form3GSM_CIT_1Ptr.Hide()
                    Form3GSM_CIT_2Ptr.Hide()

                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()

                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    Form3GSM_CIT_1Ptr.Top = Form3GSM_7201_TabPtr.Top + 28
                    Form3GSM_CIT_1Ptr.Left = Form3GSM_7201_TabPtr.Left + 3
                    Form3GSM_CIT_1Ptr.Show()

                    MasterMode = "P2K"

                ' CIT 2 shows Form3GSM_CIT_2 in P2K mode. It is the last branch to select P2K.
                Case "CIT 2"
                    Form3GSM_GSM_1Ptr.Hide()
                    Form3GSM_GSM_2Ptr.Hide()
                    Form3GSM_GSM_3Ptr.Hide()
                    Form3GSM_GSM_4Ptr.Hide()

                    Form3GSM_WCDMA_1Ptr.Hide()
                    Form3GSM_CIT_1Ptr.Hide()
                    Form3GSM_CIT_2Ptr.Hide()

                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()

                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    Form3GSM_CIT_2Ptr.Top = Form3GSM_7201_TabPtr.Top + 28
                    Form3GSM_CIT_2Ptr.Left = Form3GSM_7201_TabPtr.Left + 3
                    Form3GSM_CIT_2Ptr.Show()

                    MasterMode = "P2K"

                ' Diag GSM shows FormCDMA1X_Diag2 and returns the mode to QC. It sets the mode
                ' after Show.
                Case "Diag GSM"
                    Form3GSM_GSM_1Ptr.Hide()
                    Form3GSM_GSM_2Ptr.Hide()
                    Form3GSM_GSM_3Ptr.Hide()
                    Form3GSM_GSM_4Ptr.Hide()

                    Form3GSM_WCDMA_1Ptr.Hide()
                    Form3GSM_CIT_1Ptr.Hide()
                    Form3GSM_CIT_2Ptr.Hide()

                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()

                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    FormCDMA1X_Diag2Ptr.Top = Form3GSM_7201_TabPtr.Top + 28
                    FormCDMA1X_Diag2Ptr.Left = Form3GSM_7201_TabPtr.Left + 3
                    FormCDMA1X_Diag2Ptr.Show()

                    MasterMode = "QC"

                ' Diag Memory is the only branch that touches settings itself. It hides Diag3
                ' along with the rest, refills Diag3's twenty address boxes from settings, sets
                ' MemoryAddressesLoaded, then shows Diag3. From then on the save at the top of the
                ' handler runs on every tab change.
                Case "Diag Memory"
                    Form3GSM_GSM_1Ptr.Hide()
                    Form3GSM_GSM_2Ptr.Hide()
                    Form3GSM_GSM_3Ptr.Hide()
                    Form3GSM_GSM_4Ptr.Hide()

                    Form3GSM_WCDMA_1Ptr.Hide()
                    Form3GSM_CIT_1Ptr.Hide()
                    Form3GSM_CIT_2Ptr.Hide()

                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()

                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    'Update Memory Address's
                    FormCDMA1X_Diag3Ptr.txtAddress1.Text = GetSetting("RadioComm", "Settings", "MEMORYADDRESS1", "")
                    ' GetSetting returns its last argument, an empty string, for a key that was
                    ' never written, so the very first visit shows empty boxes. On later visits
                    ' the save at the top has already run on this same change. For example, text
                    ' typed into txtAddress3 before leaving this tab is written under
                    ' MEMORYADDRESS3 and read back unchanged here.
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
                    ' The flag is set only after all twenty reads succeed. If any GetSetting
                    ' throws, the Catch runs with the flag still False, and the next tab change
                    ' saves nothing.
                    MemoryAddressesLoaded = True

                    FormCDMA1X_Diag3Ptr.Top = Form3GSM_7201_TabPtr.Top + 28
                    FormCDMA1X_Diag3Ptr.Left = Form3GSM_7201_TabPtr.Left + 3
                    FormCDMA1X_Diag3Ptr.Show()

                    ' The mode is set after Diag3's Show, so Show runs under whatever mode the
                    ' previous tab left.
                    MasterMode = "QC"

                ' Updates shows FormRCUpdates in QC mode. That form is in the hide list too, so it
                ' is hidden and then shown again.
                Case "Updates"
                    Form3GSM_GSM_1Ptr.Hide()
                    Form3GSM_GSM_2Ptr.Hide()
                    Form3GSM_GSM_3Ptr.Hide()
                    Form3GSM_GSM_4Ptr.Hide()

                    Form3GSM_WCDMA_1Ptr.Hide()
                    Form3GSM_CIT_1Ptr.Hide()
                    Form3GSM_CIT_2Ptr.Hide()

                    FormCDMA1X_Diag2Ptr.Hide()
                    FormCDMA1X_Diag3Ptr.Hide()

                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM20Ptr.Hide()
                    FormCDMA1X_FTM10Ptr.Hide()
                    FormCDMA1X_FTM11Ptr.Hide()
                    FormCDMA1X_FTM12Ptr.Hide()
                    FormCDMA1X_FTM13Ptr.Hide()
                    FormCDMA1X_FTM14Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    FormCDMA1X_FTM17Ptr.Hide()
                    FormCDMA1X_FTM18Ptr.Hide()
                    FormCDMA1X_FTM19Ptr.Hide()

                    FormRCUpdatesPtr.Hide()

                    FormRCUpdatesPtr.Top = Form3GSM_7201_TabPtr.Top + 28
                    FormRCUpdatesPtr.Left = Form3GSM_7201_TabPtr.Left + 3
                    FormRCUpdatesPtr.Show()

                    MasterMode = "QC"

            End Select

            ' Called after the Select for every caption, matched or not, so it always runs with
            ' the MasterMode this change produced, or the unchanged one when no branch matched.
            Call UpdateCommModePostTabChange()

            ' Runs last, after the child form's Show, so this focus request on TabMain comes after
            ' any focus change that Show causes.
            TabMain.Focus()

        Catch ex As Exception

            ' Every exception from the steps above lands here, and the remaining steps are
            ' skipped. For example, a failing SaveSetting means no form is hidden or shown,
            ' MasterMode is unchanged and UpdateCommModePostTabChange is not called.
            Call ErrorHandler(ex, "", Nothing, Nothing)

        End Try

    End Sub

End Class
