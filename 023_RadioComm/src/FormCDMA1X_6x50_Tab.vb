' Switches which page form is visible when the user picks a tab on this form's TabMain control.
' The selected tab's caption chooses among the FTM, P2K, Diag, Tests and Updates forms. Each pass
' follows the same order. First it writes the Diag Memory form's twenty address boxes to per-user
' settings. Then it hides every page form, moves the chosen one to a fixed offset from this form
' and shows it, and sets the shared MasterMode to "QC" or "P2K". Last, it stops logging on the
' FTM5 and FTM6 forms if their timers run, calls UpdateCommModePostTabChange and gives focus back
' to the tab control. All page forms are reached through shared instances named with a Ptr suffix,
' and Option Strict Off permits the late-bound read of the sender's selected tab.
Option Strict Off
Option Explicit On
#Const AnalyzerExist = True

''' <summary>
''' Each tab's content is a separate form laid over this one rather than a control inside the tab
''' page. Page positions come from the shared FormCDMA1X_6x50_TabPtr instance, not from Me, so that
''' instance's Top and Left anchor every page. The only state this class keeps itself is
''' MemoryAddressesLoaded; everything else it touches belongs to other forms or shared variables.
''' </summary>
Public Class FormCDMA1X_6x50_Tab

    ' Set once the Diag Memory case has filled the address boxes from settings.
    Private MemoryAddressesLoaded As Boolean = False
	
	
	
	''' <summary>
	''' Wired to both Click and SelectedIndexChanged, so one mouse change of tab can run the whole
	''' method twice, and clicking the tab that is already selected runs it again through Click
	''' alone. A repeat pass redoes the same work: it saves the same addresses, hides and reshows
	''' the same form, and reassigns the same MasterMode. So running twice changes nothing that one
	''' run did not, apart from the extra settings writes and the second reload of the Diag Memory
	''' boxes.
	''' </summary>
	Public Sub TabMain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        TabMain.Click, TabMain.SelectedIndexChanged
		
		' An exception from any step ends the pass at that point and goes to the Catch. Steps not
		' yet reached are skipped for that event. If a Hide or SaveSetting call throws, the new
		' page is not shown, logging is not stopped, UpdateCommModePostTabChange is not called and
		' focus is not restored.
		Try
			'========================================================
			
			Dim SelectedTab As String
            
            ' The twenty address boxes on FormCDMA1X_Diag3Ptr are saved on every tab change,
            ' whichever page was showing, so that form instance must exist before the first tab
            ' change. SaveSetting writes under the per-user registry key for the "RadioComm"
            ' application, section "Settings", once the Diag Memory case has first filled the
            ' boxes from settings.
            SelectedTab = ""
			
			'Save memory addresses each time a tab selection occurs
			If MemoryAddressesLoaded Then
			' The save runs before the Select Case, while the previous page is still showing, so
			' edits made on Diag Memory are stored before any case reloads the boxes. Example:
			' type a value into box 1, switch to FTM CDMA, and MEMORYADDRESS1 receives it. Return
			' to Diag Memory, and the value is saved once more and then read back unchanged into
			' box 1.
			SaveSetting("RadioComm", "Settings", "MEMORYADDRESS1", FormCDMA1X_Diag3Ptr.txtAddress1.Text)
			' Without the MemoryAddressesLoaded guard, the first tab change would write whatever
			' the boxes held before any load over values stored earlier. That would erase them
			' before they were ever displayed.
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
			' Key names MEMORYADDRESS1 to MEMORYADDRESS20 match the boxes by number, and the Diag
			' Memory case reads the same twenty keys. A key renamed here without the matching
			' GetSetting breaks the round trip for that box, which then comes back empty.
			SaveSetting("RadioComm", "Settings", "MEMORYADDRESS20", FormCDMA1X_Diag3Ptr.txtAddress20.Text)
			End If
			
            ' sender is typed Object, so reading SelectedTab is a late-bound call that compiles
            ' only because Option Strict is Off. Both handled events are raised by TabMain, so the
            ' same read serves either one. With no page selected, SelectedTab is Nothing, reading
            ' Text throws, and the Catch takes over.
            SelectedTab = CStr(sender.SelectedTab.Text)
			
            ' Cases match the exact caption text of the selected tab page, so renaming a tab in
            ' the designer without changing its Case string leaves that tab with no page. A
            ' caption that matches no Case hides and shows nothing and leaves MasterMode as it
            ' was. The logging shutdown, UpdateCommModePostTabChange and the focus call still run.
            Select Case SelectedTab
                ' Shows FormCDMA1X_FTM1Ptr in "QC" mode. Every case repeats the same hide list of
                ' twenty-two forms, including the one it is about to show. The result therefore
                ' does not depend on which page was visible before.
                Case "FTM CDMA"
                    ' Hiding everything first leaves at most one page form visible over the tab
                    ' area when the case ends. A form added to the tab set must join this list in
                    ' every case, or it stays on screen when another tab is picked.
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
                    'This BEGIN group follows same refresh routine as above
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    'This END group follows same refresh routine as above
                    FormRCUpdatesPtr.Hide()
                    '========================================================
                    FormCDMA1X_FTM1Ptr.Top = FormCDMA1X_6x50_TabPtr.Top + 28
                    ' The offsets place the page just inside this form. With this form at Top 200
                    ' and Left 100, the page goes to Top 228 and Left 103. Every case uses the
                    ' same two offsets, and position is set before Show so the form first appears
                    ' in place rather than jumping.
                    FormCDMA1X_FTM1Ptr.Left = FormCDMA1X_6x50_TabPtr.Left + 3
                    ' Show is non-modal, so it returns at once and the method goes on to the mode,
                    ' logging and focus steps while the page is already on screen.
                    FormCDMA1X_FTM1Ptr.Show()
                    ' MasterMode is shared state used beyond this method. Each case assigns it,
                    ' before or after Show, and in both orders it holds the new value by the time
                    ' UpdateCommModePostTabChange runs at the end.
                    MasterMode = "QC"
                ' Shows FormCDMA1X_FTM2Ptr. It is the only case that loads the NV drop-downs, and
                ' it assigns MasterMode before loading rather than after showing.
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
                    'This BEGIN group follows same refresh routine as above
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    'This END group follows same refresh routine as above
                    FormRCUpdatesPtr.Hide()
                    '========================================================
                    MasterMode = "QC"
                    ' LoadNVDropDowns runs while FTM2 is still hidden and is skipped whenever
                    ' NV_Selections_Loaded is already true. Any cost of the load is paid before
                    ' the form is placed and shown.
                    If Not NV_Selections_Loaded Then
                        LoadNVDropDowns()
                    End If
                    ' Positioning follows the load, so the form is moved only after
                    ' LoadNVDropDowns returns without throwing. If the load throws, FTM2 stays
                    ' hidden.
                    FormCDMA1X_FTM2Ptr.Top = FormCDMA1X_6x50_TabPtr.Top + 28
                    FormCDMA1X_FTM2Ptr.Left = FormCDMA1X_6x50_TabPtr.Left + 3
                    FormCDMA1X_FTM2Ptr.Show()
                ' Shows FormCDMA1X_FTM3Ptr and assigns "QC" after Show. No data is loaded for this
                ' tab.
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
                    'This BEGIN group follows same refresh routine as above
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    'This END group follows same refresh routine as above
                    FormRCUpdatesPtr.Hide()
                    '========================================================
                    FormCDMA1X_FTM3Ptr.Top = FormCDMA1X_6x50_TabPtr.Top + 28
                    FormCDMA1X_FTM3Ptr.Left = FormCDMA1X_6x50_TabPtr.Left + 3
                    FormCDMA1X_FTM3Ptr.Show()
                    MasterMode = "QC"
                ' Shows FormCDMA1X_FTM4Ptr and assigns "QC" after Show, as the FTM GSM case does.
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
                    'This BEGIN group follows same refresh routine as above
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    'This END group follows same refresh routine as above
                    FormRCUpdatesPtr.Hide()
                    '========================================================
                    FormCDMA1X_FTM4Ptr.Top = FormCDMA1X_6x50_TabPtr.Top + 28
                    FormCDMA1X_FTM4Ptr.Left = FormCDMA1X_6x50_TabPtr.Left + 3
                    FormCDMA1X_FTM4Ptr.Show()
                    MasterMode = "QC"
                ' Shows FormCDMA1X_FTM5Ptr in "QC" mode. Its Timer1 is checked after the Select
                ' Case, so its logging is switched off even on a pass that keeps this tab
                ' selected, such as a second click on the FTM SER tab.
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
                    'This BEGIN group follows same refresh routine as above
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    'This END group follows same refresh routine as above
                    FormRCUpdatesPtr.Hide()
                    '========================================================
                    MasterMode = "QC"
                    ' MasterMode is already assigned above for this case, so the placement here
                    ' only moves the form into position before it is shown.
                    FormCDMA1X_FTM5Ptr.Top = FormCDMA1X_6x50_TabPtr.Top + 28
                    FormCDMA1X_FTM5Ptr.Left = FormCDMA1X_6x50_TabPtr.Left + 3
                    FormCDMA1X_FTM5Ptr.Show()
                ' Shows FormCDMA1X_FTM6Ptr in "QC" mode. This form's Timer1 is also checked after
                ' the Select Case, so its logging stops on the same pass that shows it.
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
                    'This BEGIN group follows same refresh routine as above
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    'This END group follows same refresh routine as above
                    FormRCUpdatesPtr.Hide()
                    '========================================================
                    MasterMode = "QC"
                    ' LoadChiinvLookup runs only while ChiinvLookupLoaded is false, and it
                    ' finishes before FTM6 is placed and shown. A throw here leaves FTM6 hidden.
                    If Not ChiinvLookupLoaded Then
                        LoadChiinvLookup()
                    End If
                    FormCDMA1X_FTM6Ptr.Top = FormCDMA1X_6x50_TabPtr.Top + 28
                    FormCDMA1X_FTM6Ptr.Left = FormCDMA1X_6x50_TabPtr.Left + 3
                    FormCDMA1X_FTM6Ptr.Show()
                ' Shows FormCDMA1X_FTM7Ptr in "QC" mode, with no extra loading.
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
                    'This BEGIN group follows same refresh routine as above
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    'This END group follows same refresh routine as above
                    FormRCUpdatesPtr.Hide()
                    '========================================================
                    MasterMode = "QC"
                    FormCDMA1X_FTM7Ptr.Top = FormCDMA1X_6x50_TabPtr.Top + 28
                    FormCDMA1X_FTM7Ptr.Left = FormCDMA1X_6x50_TabPtr.Left + 3
                    FormCDMA1X_FTM7Ptr.Show()
                ' Shows FormCDMA1X_FTM8Ptr in "QC" mode, with no extra loading.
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
                    'This BEGIN group follows same refresh routine as above
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    'This END group follows same refresh routine as above
                    FormRCUpdatesPtr.Hide()
                    '========================================================
                    MasterMode = "QC"
                    FormCDMA1X_FTM8Ptr.Top = FormCDMA1X_6x50_TabPtr.Top + 28
                    FormCDMA1X_FTM8Ptr.Left = FormCDMA1X_6x50_TabPtr.Left + 3
                    FormCDMA1X_FTM8Ptr.Show()
                ' Shows FormCDMA1X_FTM9Ptr in "QC" mode. There is also a Diag MediaFlo case, which
                ' shows a different form, FormCDMA1X_Diag4Ptr.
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
                    'This BEGIN group follows same refresh routine as above
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    'This END group follows same refresh routine as above
                    FormRCUpdatesPtr.Hide()
                    '========================================================
                    MasterMode = "QC"
                    FormCDMA1X_FTM9Ptr.Top = FormCDMA1X_6x50_TabPtr.Top + 28
                    FormCDMA1X_FTM9Ptr.Left = FormCDMA1X_6x50_TabPtr.Left + 3
                    FormCDMA1X_FTM9Ptr.Show()
                ' Shows FormCDMA1X_FTM16Ptr in "QC" mode. It is the only FTM page outside the FTM1
                ' to FTM9 run, and it is hidden in every case alongside them.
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
                    'This BEGIN group follows same refresh routine as above
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    'This END group follows same refresh routine as above
                    FormRCUpdatesPtr.Hide()
                    '========================================================
                    MasterMode = "QC"
                    FormCDMA1X_FTM16Ptr.Top = FormCDMA1X_6x50_TabPtr.Top + 28
                    FormCDMA1X_FTM16Ptr.Left = FormCDMA1X_6x50_TabPtr.Left + 3
                    FormCDMA1X_FTM16Ptr.Show()
                ' Shows FormCDMA1X_P2K1Ptr and sets MasterMode to "P2K". Six cases set "P2K": the
                ' five P2K tabs and Tests (P2K). Every other case sets "QC".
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
                    'This BEGIN group follows same refresh routine as above
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    'This END group follows same refresh routine as above
                    FormRCUpdatesPtr.Hide()
                    '========================================================
                    FormCDMA1X_P2K1Ptr.Top = FormCDMA1X_6x50_TabPtr.Top + 28
                    FormCDMA1X_P2K1Ptr.Left = FormCDMA1X_6x50_TabPtr.Left + 3
                    FormCDMA1X_P2K1Ptr.Show()
                    MasterMode = "P2K"
                ' Shows FormCDMA1X_P2K2Ptr in "P2K" mode.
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
                    'This BEGIN group follows same refresh routine as above
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    'This END group follows same refresh routine as above
                    FormRCUpdatesPtr.Hide()
                    '========================================================
                    FormCDMA1X_P2K2Ptr.Top = FormCDMA1X_6x50_TabPtr.Top + 28
                    FormCDMA1X_P2K2Ptr.Left = FormCDMA1X_6x50_TabPtr.Left + 3
                    FormCDMA1X_P2K2Ptr.Show()
                    MasterMode = "P2K"
                ' Shows FormCDMA1X_P2K3Ptr in "P2K" mode.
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
                    'This BEGIN group follows same refresh routine as above
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    'This END group follows same refresh routine as above
                    FormRCUpdatesPtr.Hide()
                    '========================================================
                    FormCDMA1X_P2K3Ptr.Top = FormCDMA1X_6x50_TabPtr.Top + 28
                    FormCDMA1X_P2K3Ptr.Left = FormCDMA1X_6x50_TabPtr.Left + 3
                    FormCDMA1X_P2K3Ptr.Show()
                    MasterMode = "P2K"
                ' Shows FormCDMA1X_P2K4Ptr in "P2K" mode. No case has the caption "P2K 4", so this
                ' caption is the only one that reaches that form.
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
                    'This BEGIN group follows same refresh routine as above
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    'This END group follows same refresh routine as above
                    FormRCUpdatesPtr.Hide()
                    '========================================================
                    FormCDMA1X_P2K4Ptr.Top = FormCDMA1X_6x50_TabPtr.Top + 28
                    FormCDMA1X_P2K4Ptr.Left = FormCDMA1X_6x50_TabPtr.Left + 3
                    FormCDMA1X_P2K4Ptr.Show()
                    MasterMode = "P2K"
                ' Shows FormCDMA1X_P2K5Ptr in "P2K" mode.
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
                    'This BEGIN group follows same refresh routine as above
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    'This END group follows same refresh routine as above
                    FormRCUpdatesPtr.Hide()
                    '========================================================
                    FormCDMA1X_P2K5Ptr.Top = FormCDMA1X_6x50_TabPtr.Top + 28
                    FormCDMA1X_P2K5Ptr.Left = FormCDMA1X_6x50_TabPtr.Left + 3
                    FormCDMA1X_P2K5Ptr.Show()
                    MasterMode = "P2K"
                ' Shows FormCDMA1X_Diag1Ptr in "QC" mode. The Diag pages use the same mode value
                ' as the FTM pages.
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
                    'This BEGIN group follows same refresh routine as above
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    'This END group follows same refresh routine as above
                    FormRCUpdatesPtr.Hide()
                    '========================================================
                    FormCDMA1X_Diag1Ptr.Top = FormCDMA1X_6x50_TabPtr.Top + 28
                    FormCDMA1X_Diag1Ptr.Left = FormCDMA1X_6x50_TabPtr.Left + 3
                    FormCDMA1X_Diag1Ptr.Show()
                    MasterMode = "QC"
                ' Shows FormCDMA1X_Diag2Ptr in "QC" mode.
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
                    'This BEGIN group follows same refresh routine as above
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    'This END group follows same refresh routine as above
                    FormRCUpdatesPtr.Hide()
                    '========================================================
                    FormCDMA1X_Diag2Ptr.Top = FormCDMA1X_6x50_TabPtr.Top + 28
                    FormCDMA1X_Diag2Ptr.Left = FormCDMA1X_6x50_TabPtr.Left + 3
                    FormCDMA1X_Diag2Ptr.Show()
                    MasterMode = "QC"
                ' Shows FormCDMA1X_Diag3Ptr in "QC" mode. It is the only case that reads the
                ' address settings, and it is the case that enables saving them on later tab
                ' changes.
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
                    'This BEGIN group follows same refresh routine as above
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    'This END group follows same refresh routine as above
                    FormRCUpdatesPtr.Hide()
                    '========================================================
                    FormCDMA1X_Diag3Ptr.txtAddress1.Text = GetSetting("RadioComm", _
                        "Settings", "MEMORYADDRESS1", "")
                    ' Every GetSetting reads the per-user value written by the save block, and the
                    ' "" default fills a box whose key has never been saved. The reload runs on
                    ' every visit, not only the first. Because the save block ran earlier in this
                    ' same pass, the reload returns the text the boxes already held.
                    FormCDMA1X_Diag3Ptr.txtAddress2.Text = GetSetting("RadioComm", _
                        "Settings", "MEMORYADDRESS2", "")
                    FormCDMA1X_Diag3Ptr.txtAddress3.Text = GetSetting("RadioComm", _
                        "Settings", "MEMORYADDRESS3", "")
                    FormCDMA1X_Diag3Ptr.txtAddress4.Text = GetSetting("RadioComm", _
                        "Settings", "MEMORYADDRESS4", "")
                    FormCDMA1X_Diag3Ptr.txtAddress5.Text = GetSetting("RadioComm", _
                        "Settings", "MEMORYADDRESS5", "")
                    FormCDMA1X_Diag3Ptr.txtAddress6.Text = GetSetting("RadioComm", _
                        "Settings", "MEMORYADDRESS6", "")
                    FormCDMA1X_Diag3Ptr.txtAddress7.Text = GetSetting("RadioComm", _
                        "Settings", "MEMORYADDRESS7", "")
                    FormCDMA1X_Diag3Ptr.txtAddress8.Text = GetSetting("RadioComm", _
                        "Settings", "MEMORYADDRESS8", "")
                    FormCDMA1X_Diag3Ptr.txtAddress9.Text = GetSetting("RadioComm", _
                        "Settings", "MEMORYADDRESS9", "")
                    FormCDMA1X_Diag3Ptr.txtAddress10.Text = GetSetting("RadioComm", _
                        "Settings", "MEMORYADDRESS10", "")
                    FormCDMA1X_Diag3Ptr.txtAddress11.Text = GetSetting("RadioComm", _
                        "Settings", "MEMORYADDRESS11", "")
                    FormCDMA1X_Diag3Ptr.txtAddress12.Text = GetSetting("RadioComm", _
                        "Settings", "MEMORYADDRESS12", "")
                    FormCDMA1X_Diag3Ptr.txtAddress13.Text = GetSetting("RadioComm", _
                        "Settings", "MEMORYADDRESS13", "")
                    FormCDMA1X_Diag3Ptr.txtAddress14.Text = GetSetting("RadioComm", _
                        "Settings", "MEMORYADDRESS14", "")
                    FormCDMA1X_Diag3Ptr.txtAddress15.Text = GetSetting("RadioComm", _
                        "Settings", "MEMORYADDRESS15", "")
                    FormCDMA1X_Diag3Ptr.txtAddress16.Text = GetSetting("RadioComm", _
                        "Settings", "MEMORYADDRESS16", "")
                    FormCDMA1X_Diag3Ptr.txtAddress17.Text = GetSetting("RadioComm", _
                        "Settings", "MEMORYADDRESS17", "")
                    FormCDMA1X_Diag3Ptr.txtAddress18.Text = GetSetting("RadioComm", _
                        "Settings", "MEMORYADDRESS18", "")
                    FormCDMA1X_Diag3Ptr.txtAddress19.Text = GetSetting("RadioComm", _
                        "Settings", "MEMORYADDRESS19", "")
                    FormCDMA1X_Diag3Ptr.txtAddress20.Text = GetSetting("RadioComm", _
                        "Settings", "MEMORYADDRESS20", "")
                    ' Set only after all twenty boxes are filled, so a GetSetting call that throws
                    ' leaves the flag False and keeps saving off. From the next tab event on, the
                    ' save block writes the boxes back.
                    MemoryAddressesLoaded = True
                    ' Placement follows the reload, so the form appears with its boxes already
                    ' filled.
                    FormCDMA1X_Diag3Ptr.Top = FormCDMA1X_6x50_TabPtr.Top + 28
                    FormCDMA1X_Diag3Ptr.Left = FormCDMA1X_6x50_TabPtr.Left + 3
                    FormCDMA1X_Diag3Ptr.Show()
                    MasterMode = "QC"
                ' Shows FormCDMA1X_Diag4Ptr in "QC" mode.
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
                    'This BEGIN group follows same refresh routine as above
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    'This END group follows same refresh routine as above
                    FormRCUpdatesPtr.Hide()
                    '========================================================
                    FormCDMA1X_Diag4Ptr.Top = FormCDMA1X_6x50_TabPtr.Top + 28
                    FormCDMA1X_Diag4Ptr.Left = FormCDMA1X_6x50_TabPtr.Left + 3
                    FormCDMA1X_Diag4Ptr.Show()
                    MasterMode = "QC"
                ' Shows FormCDMA1X_P2K_Tests1Ptr and sets "P2K". It is the only case outside the
                ' P2K tabs that does so.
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
                    'This BEGIN group follows same refresh routine as above
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    'This END group follows same refresh routine as above
                    FormRCUpdatesPtr.Hide()
                    '========================================================
                    FormCDMA1X_P2K_Tests1Ptr.Top = FormCDMA1X_6x50_TabPtr.Top + 28
                    FormCDMA1X_P2K_Tests1Ptr.Left = FormCDMA1X_6x50_TabPtr.Left + 3
                    FormCDMA1X_P2K_Tests1Ptr.Show()
                    MasterMode = "P2K"
                ' Shows FormCDMA1X_FTM_Tests1Ptr in "QC" mode.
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
                    'This BEGIN group follows same refresh routine as above
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    'This END group follows same refresh routine as above
                    FormRCUpdatesPtr.Hide()
                    '========================================================
                    FormCDMA1X_FTM_Tests1Ptr.Top = FormCDMA1X_6x50_TabPtr.Top + 28
                    FormCDMA1X_FTM_Tests1Ptr.Left = FormCDMA1X_6x50_TabPtr.Left + 3
                    FormCDMA1X_FTM_Tests1Ptr.Show()
                    MasterMode = "QC"
                ' Shows FormRCUpdatesPtr in "QC" mode. It is the last form in the hide list, and
                ' it uses the same placement as the CDMA pages.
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
                    'This BEGIN group follows same refresh routine as above
                    FormCDMA1X_FTM1Ptr.Hide()
                    FormCDMA1X_FTM2Ptr.Hide()
                    FormCDMA1X_FTM3Ptr.Hide()
                    FormCDMA1X_FTM4Ptr.Hide()
                    FormCDMA1X_FTM5Ptr.Hide()
                    FormCDMA1X_FTM6Ptr.Hide()
                    FormCDMA1X_FTM7Ptr.Hide()
                    FormCDMA1X_FTM8Ptr.Hide()
                    FormCDMA1X_FTM9Ptr.Hide()
                    FormCDMA1X_FTM16Ptr.Hide()
                    'This END group follows same refresh routine as above
                    FormRCUpdatesPtr.Hide()
                    '========================================================
                    FormRCUpdatesPtr.Top = FormCDMA1X_6x50_TabPtr.Top + 28
                    FormRCUpdatesPtr.Left = FormCDMA1X_6x50_TabPtr.Left + 3
                    FormRCUpdatesPtr.Show()
                    MasterMode = "QC"
            End Select
			
			'Always disable logging when a tab change occurs
            If FormCDMA1X_FTM5Ptr.Timer1.Enabled = True Then
                ' The click handler is called directly as a method, with this form as sender and
                ' an empty EventArgs. Because of the Enabled check, it runs only while that form's
                ' timer is on, which covers both leaving the FTM SER page and selecting it again.
                FormCDMA1X_FTM5Ptr.cmdDisableLogging_Click(Me, New System.EventArgs())
            End If
            If FormCDMA1X_FTM6Ptr.Timer1.Enabled = True Then
                ' This check is independent of the one for FTM5, so both loggers can be stopped in
                ' the same pass.
                FormCDMA1X_FTM6Ptr.cmdDisableLogging_Click(Me, New System.EventArgs())
            End If
			
            ' Called after MasterMode is assigned and after both logging checks, so it works with
            ' the new mode while neither timer-driven logger is still enabled.
            UpdateCommModePostTabChange()
			
            ' Gives keyboard focus back to the tab strip after another form has been shown, so the
            ' next key press goes to TabMain rather than to the page form.
            TabMain.Focus()
			
		Catch ex As Exception
			
			' ErrorHandler receives the exception with an empty string and two Nothing arguments.
			' The method then returns normally, so TabMain keeps its new selection even when the
			' page switch stopped partway.
			Call ErrorHandler(ex, "", Nothing, Nothing)
			
		End Try
	End Sub
	
	
End Class
