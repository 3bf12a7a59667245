' Builds and swaps the set of child windows for the chosen MA and SubMA, and keeps the comm,
' command and display settings in step across menus, status bar panels, saved settings and the
' driver objects CommP2KPtr and CommQCPtr. formMDIMain_Load picks a family description string,
' hides the forms of the previous family through FamilyForms, then creates or reuses each page
' through FamilyForm, which resolves a named shared field of ModuleGlobalVariables by reflection.
' The first load also runs LoadSettingsDisplay once, guarded by MainLoaded, and SelectFamily
' reruns the load whenever a Main > MA item is picked. Menu handlers change shared globals, store
' them with SaveSetting under the RadioComm key and refresh the matching checks and panels, while
' the format, timeout, IP and virtual port values are also handed to the driver objects.
#Region "Imports"
Imports System
Imports System.ComponentModel
Imports Microsoft.Win32
Imports DFSLICESLib
#End Region

Partial Friend Class FormMDIMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

	''' <summary>
	''' Set on the first pass through formMDIMain_Load so that LoadSettingsDisplay runs only once;
	''' the later loads started by SelectFamily skip it.
	''' </summary>
	Private MainLoaded As Boolean
	''' <summary>
	''' Every form FamilyForm has handed out, across all families loaded so far, with no duplicates.
	''' Nothing here removes entries, so disposed forms can stay in it, and each loop over it checks
	''' IsDisposed before touching a form.
	''' </summary>
	Private ReadOnly FamilyForms As New System.Collections.Generic.List(Of System.Windows.Forms.Form)

	''' <summary>
	''' Runs at start (Me.Load) and again from the Main > MA handlers: builds the header, tab and pages
	''' of the phone family MA/SubMA and shows its first page. At start it also shows the saved
	''' settings in the menus and status bar, hands them to the driver and fills Common Applications.
	''' </summary>
	Public Sub formMDIMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Stays empty when MA and SubMA match none of the cases below, which makes the load stop
		' right after hiding the old forms.
		Dim Family As String = ""
		Dim Parts() As String
		Dim Header As System.Windows.Forms.Form
		Dim Tab As System.Windows.Forms.Form
		Try
			If Not MainLoaded Then
				MainLoaded = True
				LoadSettingsDisplay()
			End If

			' Each case sets a description with four '|'-separated parts: header form pointer, tab
			' form pointer, caption, and a space-separated list of page pointers. Every name must
			' match a public shared field of ModuleGlobalVariables whose type is a Form, because
			' FamilyForm looks each one up by that exact name.
			Select Case MA
				Case MAType.i3G
					' SubMA values not listed here fall back to the plain 3G family with
					' Form3G_TabPtr.
					Select Case SubMA
						Case SubMAType.i6246
							Family = "Form3G_HeaderPtr|Form3G_6246_TabPtr|3G - MSM 6246|Form3G_1Ptr Form3G_2Ptr Form3G_3Ptr Form3G_4Ptr Form3G_5Ptr Form3G_6Ptr FormCDMA1X_Diag2Ptr FormCDMA1X_Diag3Ptr FormCDMA1X_FTM10Ptr FormCDMA1X_FTM11Ptr FormCDMA1X_FTM12Ptr FormCDMA1X_FTM13Ptr FormCDMA1X_FTM14Ptr FormCDMA1X_FTM16Ptr FormCDMA1X_FTM17Ptr FormCDMA1X_FTM2Ptr FormCDMA1X_FTM3Ptr FormCDMA1X_FTM4Ptr FormRCUpdatesPtr"
						Case SubMAType.i6280
							' Same pages as 6246; only the tab pointer and the caption differ.
							Family = "Form3G_HeaderPtr|Form3G_6280_TabPtr|3G - MSM 6280|Form3G_1Ptr Form3G_2Ptr Form3G_3Ptr Form3G_4Ptr Form3G_5Ptr Form3G_6Ptr FormCDMA1X_Diag2Ptr FormCDMA1X_Diag3Ptr FormCDMA1X_FTM10Ptr FormCDMA1X_FTM11Ptr FormCDMA1X_FTM12Ptr FormCDMA1X_FTM13Ptr FormCDMA1X_FTM14Ptr FormCDMA1X_FTM16Ptr FormCDMA1X_FTM17Ptr FormCDMA1X_FTM2Ptr FormCDMA1X_FTM3Ptr FormCDMA1X_FTM4Ptr FormRCUpdatesPtr"
						Case Else
							Family = "Form3G_HeaderPtr|Form3G_TabPtr|3G|Form3G_1Ptr Form3G_2Ptr Form3G_3Ptr Form3G_4Ptr Form3G_5Ptr Form3G_6Ptr FormCDMA1X_Diag2Ptr FormCDMA1X_Diag3Ptr FormCDMA1X_FTM10Ptr FormCDMA1X_FTM11Ptr FormCDMA1X_FTM12Ptr FormCDMA1X_FTM13Ptr FormCDMA1X_FTM14Ptr FormCDMA1X_FTM16Ptr FormCDMA1X_FTM17Ptr FormCDMA1X_FTM2Ptr FormCDMA1X_FTM3Ptr FormCDMA1X_FTM4Ptr FormRCUpdatesPtr"
					End Select
				Case MAType.i3GSM
					Select Case SubMA
						Case SubMAType.i7201
							' 7201 adds the CDMA1X diagnostic and FTM pages to the 3GSM ones,
							' while every other 3GSM SubMA gets just the eight pages of the Case
							' Else.
							Family = "Form3GSM_HeaderPtr|Form3GSM_7201_TabPtr|3GSM - MSM 7201|Form3GSM_CIT_1Ptr Form3GSM_CIT_2Ptr Form3GSM_GSM_1Ptr Form3GSM_GSM_2Ptr Form3GSM_GSM_3Ptr Form3GSM_GSM_4Ptr Form3GSM_WCDMA_1Ptr FormCDMA1X_Diag2Ptr FormCDMA1X_Diag3Ptr FormCDMA1X_FTM10Ptr FormCDMA1X_FTM11Ptr FormCDMA1X_FTM12Ptr FormCDMA1X_FTM13Ptr FormCDMA1X_FTM14Ptr FormCDMA1X_FTM16Ptr FormCDMA1X_FTM17Ptr FormCDMA1X_FTM18Ptr FormCDMA1X_FTM19Ptr FormCDMA1X_FTM20Ptr FormCDMA1X_FTM2Ptr FormCDMA1X_FTM3Ptr FormRCUpdatesPtr"
						Case Else
							Family = "Form3GSM_HeaderPtr|Form3GSM_TabPtr|3GSM|Form3GSM_CIT_1Ptr Form3GSM_CIT_2Ptr Form3GSM_GSM_1Ptr Form3GSM_GSM_2Ptr Form3GSM_GSM_3Ptr Form3GSM_GSM_4Ptr Form3GSM_WCDMA_1Ptr FormRCUpdatesPtr"
					End Select
				Case MAType.GSM
					' GSM uses one family for every SubMA value.
					Select Case SubMA
						Case Else
							Family = "FormGSM_HeaderPtr|FormGSM_TabPtr|GSM|FormGSM_1Ptr FormGSM_2Ptr FormGSM_3Ptr FormGSM_4Ptr FormGSM_CITPtr FormGSM_TestsPtr FormRCUpdatesPtr"
					End Select
				Case MAType.CDMA1X
					Select Case SubMA
						' There is no Case Else for CDMA1X: a SubMA missing from these cases
						' leaves Family empty, so the old forms are hidden and no new family is
						' shown.
						Case SubMAType.i510x
							Family = "FormCDMA1X_HeaderPtr|FormCDMA1X_510x_TabPtr|CDMA1X - MSM 5105/5100|FormCDMA1X_Diag1Ptr FormCDMA1X_Diag3Ptr FormCDMA1X_FTM16Ptr FormCDMA1X_FTM1Ptr FormCDMA1X_FTM2Ptr FormCDMA1X_FTM4Ptr FormCDMA1X_FTM5Ptr FormCDMA1X_FTM_Tests1Ptr FormCDMA1X_P2K1Ptr FormCDMA1X_P2K2Ptr FormCDMA1X_P2K3Ptr FormCDMA1X_P2K_Tests1Ptr FormCDMA1X_PhoneT1Ptr FormCDMA1X_PhoneT2Ptr FormCDMA1X_PhoneT_Tests1Ptr FormRCUpdatesPtr"
						Case SubMAType.i510x_iden
							' The iDEN variant reuses the 510x tab form; only its caption differs.
							Family = "FormCDMA1X_HeaderPtr|FormCDMA1X_510x_TabPtr|CDMA1X - MSM 5105/5100 iDEN|FormCDMA1X_Diag1Ptr FormCDMA1X_Diag3Ptr FormCDMA1X_FTM16Ptr FormCDMA1X_FTM1Ptr FormCDMA1X_FTM2Ptr FormCDMA1X_FTM4Ptr FormCDMA1X_FTM5Ptr FormCDMA1X_FTM_Tests1Ptr FormCDMA1X_P2K1Ptr FormCDMA1X_P2K2Ptr FormCDMA1X_P2K3Ptr FormCDMA1X_P2K_Tests1Ptr FormCDMA1X_PhoneT1Ptr FormCDMA1X_PhoneT2Ptr FormCDMA1X_PhoneT_Tests1Ptr FormRCUpdatesPtr"
						Case SubMAType.i6050
							Family = "FormCDMA1X_HeaderPtr|FormCDMA1X_6050_TabPtr|CDMA1X - MSM 6050|FormCDMA1X_Diag1Ptr FormCDMA1X_Diag3Ptr FormCDMA1X_FTM16Ptr FormCDMA1X_FTM1_6050Ptr FormCDMA1X_FTM2Ptr FormCDMA1X_FTM4Ptr FormCDMA1X_FTM5Ptr FormCDMA1X_FTM_Tests1Ptr FormCDMA1X_P2K1Ptr FormCDMA1X_P2K2Ptr FormCDMA1X_P2K3Ptr FormCDMA1X_P2K_Tests1Ptr FormRCUpdatesPtr"
						Case SubMAType.i6100
							Family = "FormCDMA1X_HeaderPtr|FormCDMA1X_6100_TabPtr|CDMA1X - MSM 6100|FormCDMA1X_Diag1Ptr FormCDMA1X_Diag3Ptr FormCDMA1X_FTM16Ptr FormCDMA1X_FTM1Ptr FormCDMA1X_FTM2Ptr FormCDMA1X_FTM4Ptr FormCDMA1X_FTM5Ptr FormCDMA1X_FTM_Tests1Ptr FormCDMA1X_P2K1Ptr FormCDMA1X_P2K2Ptr FormCDMA1X_P2K3Ptr FormCDMA1X_P2K_Tests1Ptr FormRCUpdatesPtr"
						Case SubMAType.i6300
							Family = "FormCDMA1X_HeaderPtr|FormCDMA1X_6300_TabPtr|CDMA1X - MSM 6300|FormCDMA1X_Diag1Ptr FormCDMA1X_Diag3Ptr FormCDMA1X_FTM16Ptr FormCDMA1X_FTM1Ptr FormCDMA1X_FTM2Ptr FormCDMA1X_FTM4Ptr FormCDMA1X_FTM5Ptr FormCDMA1X_FTM_Tests1Ptr FormCDMA1X_P2K1Ptr FormCDMA1X_P2K2Ptr FormCDMA1X_P2K3Ptr FormCDMA1X_P2K_Tests1Ptr FormRCUpdatesPtr"
						Case SubMAType.i6500
							Family = "FormCDMA1X_HeaderPtr|FormCDMA1X_6500_TabPtr|CDMA1X - MSM 6500|FormCDMA1X_Diag1Ptr FormCDMA1X_Diag3Ptr FormCDMA1X_FTM16Ptr FormCDMA1X_FTM1Ptr FormCDMA1X_FTM2Ptr FormCDMA1X_FTM4Ptr FormCDMA1X_FTM5Ptr FormCDMA1X_FTM6Ptr FormCDMA1X_FTM8Ptr FormCDMA1X_FTM_Tests1Ptr FormCDMA1X_P2K1Ptr FormCDMA1X_P2K2Ptr FormCDMA1X_P2K3Ptr FormCDMA1X_P2K5Ptr FormCDMA1X_P2K_Tests1Ptr FormRCUpdatesPtr"
						Case SubMAType.i6x50
							Family = "FormCDMA1X_HeaderPtr|FormCDMA1X_6x50_TabPtr|CDMA1X - MSM 6x50|FormCDMA1X_Diag1Ptr FormCDMA1X_Diag2Ptr FormCDMA1X_Diag3Ptr FormCDMA1X_Diag4Ptr FormCDMA1X_FTM16Ptr FormCDMA1X_FTM1Ptr FormCDMA1X_FTM2Ptr FormCDMA1X_FTM3Ptr FormCDMA1X_FTM4Ptr FormCDMA1X_FTM5Ptr FormCDMA1X_FTM6Ptr FormCDMA1X_FTM7Ptr FormCDMA1X_FTM8Ptr FormCDMA1X_FTM9Ptr FormCDMA1X_FTM_Tests1Ptr FormCDMA1X_P2K1Ptr FormCDMA1X_P2K2Ptr FormCDMA1X_P2K3Ptr FormCDMA1X_P2K4Ptr FormCDMA1X_P2K5Ptr FormCDMA1X_P2K_Tests1Ptr FormRCUpdatesPtr"
						Case SubMAType.i6800
							Family = "FormCDMA1X_HeaderPtr|FormCDMA1X_6800_TabPtr|CDMA1X - MSM 6800/6575|FormCDMA1X_Diag1Ptr FormCDMA1X_Diag2Ptr FormCDMA1X_Diag3Ptr FormCDMA1X_Diag4Ptr FormCDMA1X_FTM15Ptr FormCDMA1X_FTM16Ptr FormCDMA1X_FTM1Ptr FormCDMA1X_FTM2Ptr FormCDMA1X_FTM3Ptr FormCDMA1X_FTM4Ptr FormCDMA1X_FTM5Ptr FormCDMA1X_FTM6Ptr FormCDMA1X_FTM7Ptr FormCDMA1X_FTM8Ptr FormCDMA1X_FTM9Ptr FormCDMA1X_FTM_Tests1Ptr FormCDMA1X_P2K1Ptr FormCDMA1X_P2K2Ptr FormCDMA1X_P2K3Ptr FormCDMA1X_P2K4Ptr FormCDMA1X_P2K5Ptr FormCDMA1X_P2K_Tests1Ptr FormRCUpdatesPtr"
						Case SubMAType.i60x0
							Family = "FormCDMA1X_HeaderPtr|FormCDMA1X_60x0_TabPtr|CDMA1X - QSC 60x0|FormCDMA1X_Diag1Ptr FormCDMA1X_Diag3Ptr FormCDMA1X_FTM10Ptr FormCDMA1X_FTM16Ptr FormCDMA1X_FTM1Ptr FormCDMA1X_FTM2Ptr FormCDMA1X_FTM4Ptr FormCDMA1X_FTM5Ptr FormCDMA1X_FTM_Tests1Ptr FormCDMA1X_P2K1Ptr FormCDMA1X_P2K2Ptr FormCDMA1X_P2K3Ptr FormCDMA1X_P2K_Tests1Ptr FormRCUpdatesPtr"
						Case SubMAType.i60x5
							Family = "FormCDMA1X_HeaderPtr|FormCDMA1X_60x5_TabPtr|CDMA1X - QSC 60x5|FormCDMA1X_Diag1Ptr FormCDMA1X_Diag3Ptr FormCDMA1X_FTM10Ptr FormCDMA1X_FTM16Ptr FormCDMA1X_FTM1Ptr FormCDMA1X_FTM2Ptr FormCDMA1X_FTM4Ptr FormCDMA1X_FTM5Ptr FormCDMA1X_FTM6Ptr FormCDMA1X_FTM8Ptr FormCDMA1X_FTM_Tests1Ptr FormCDMA1X_P2K1Ptr FormCDMA1X_P2K2Ptr FormCDMA1X_P2K3Ptr FormCDMA1X_P2K5Ptr FormCDMA1X_P2K_Tests1Ptr FormRCUpdatesPtr"
						Case SubMAType.iWiMax
							Family = "FormCDMA1X_HeaderPtr|FormCDMA1X_4G_TabPtr|CDMA1X - WiMax (MSM 6800)|FormCDMA1X_4G_P2K1Ptr FormCDMA1X_4G_P2K2Ptr FormCDMA1X_4G_P2K3Ptr FormCDMA1X_Diag1Ptr FormCDMA1X_Diag2Ptr FormCDMA1X_Diag3Ptr FormCDMA1X_Diag4Ptr FormCDMA1X_FTM1Ptr FormCDMA1X_FTM2Ptr FormCDMA1X_FTM3Ptr FormCDMA1X_FTM4Ptr FormCDMA1X_FTM5Ptr FormCDMA1X_FTM6Ptr FormCDMA1X_FTM8Ptr FormCDMA1X_FTM9Ptr FormCDMA1X_FTM_Tests1Ptr FormCDMA1X_P2K1Ptr FormCDMA1X_P2K2Ptr FormCDMA1X_P2K3Ptr FormCDMA1X_P2K4Ptr FormCDMA1X_P2K_Tests1Ptr FormRCUpdatesPtr"
						Case SubMAType.i7500
							Family = "FormCDMA1X_HeaderPtr|FormCDMA1X_7500_TabPtr|CDMA1X - MSM 7500|FormCDMA1X_Diag1Ptr FormCDMA1X_Diag2Ptr FormCDMA1X_Diag3Ptr FormCDMA1X_Diag4Ptr FormCDMA1X_FTM15Ptr FormCDMA1X_FTM16Ptr FormCDMA1X_FTM1Ptr FormCDMA1X_FTM20Ptr FormCDMA1X_FTM2Ptr FormCDMA1X_FTM3Ptr FormCDMA1X_FTM5Ptr FormCDMA1X_FTM6Ptr FormCDMA1X_FTM7Ptr FormCDMA1X_FTM8Ptr FormCDMA1X_FTM9Ptr FormCDMA1X_FTM_Tests1Ptr FormCDMA1X_P2K1Ptr FormCDMA1X_P2K2Ptr FormCDMA1X_P2K3Ptr FormCDMA1X_P2K4Ptr FormCDMA1X_P2K5Ptr FormCDMA1X_P2K6Ptr FormCDMA1X_P2K_Tests1Ptr FormRCUpdatesPtr"
						Case SubMAType.i7500a
							' Reuses the 7500 tab form and page list; only the caption differs.
							Family = "FormCDMA1X_HeaderPtr|FormCDMA1X_7500_TabPtr|CDMA1X - MSM 7500 w/Android|FormCDMA1X_Diag1Ptr FormCDMA1X_Diag2Ptr FormCDMA1X_Diag3Ptr FormCDMA1X_Diag4Ptr FormCDMA1X_FTM15Ptr FormCDMA1X_FTM16Ptr FormCDMA1X_FTM1Ptr FormCDMA1X_FTM20Ptr FormCDMA1X_FTM2Ptr FormCDMA1X_FTM3Ptr FormCDMA1X_FTM5Ptr FormCDMA1X_FTM6Ptr FormCDMA1X_FTM7Ptr FormCDMA1X_FTM8Ptr FormCDMA1X_FTM9Ptr FormCDMA1X_FTM_Tests1Ptr FormCDMA1X_P2K1Ptr FormCDMA1X_P2K2Ptr FormCDMA1X_P2K3Ptr FormCDMA1X_P2K4Ptr FormCDMA1X_P2K5Ptr FormCDMA1X_P2K6Ptr FormCDMA1X_P2K_Tests1Ptr FormRCUpdatesPtr"
					End Select
				Case MAType.Common
					Select Case SubMA
						Case SubMAType.i6x00
							' 6x00 has its own tab form; Keystone and all other Common SubMA
							' values share FormCommon_TabPtr and differ only in caption.
							Family = "FormCommon_HeaderPtr|FormCommon_6x00_TabPtr|Common - MDM 6x00|FormCDMA1X_Diag1Ptr FormCDMA1X_Diag2Ptr FormCDMA1X_Diag3Ptr FormCDMA1X_Diag4Ptr FormCDMA1X_FTM10Ptr FormCDMA1X_FTM11Ptr FormCDMA1X_FTM12Ptr FormCDMA1X_FTM13Ptr FormCDMA1X_FTM14Ptr FormCDMA1X_FTM15Ptr FormCDMA1X_FTM16Ptr FormCDMA1X_FTM17Ptr FormCDMA1X_FTM18Ptr FormCDMA1X_FTM19Ptr FormCDMA1X_FTM1Ptr FormCDMA1X_FTM21Ptr FormCDMA1X_FTM2Ptr FormCDMA1X_FTM3Ptr FormCDMA1X_FTM4Ptr FormCDMA1X_FTM5Ptr FormCDMA1X_FTM6Ptr FormCDMA1X_FTM7Ptr FormCDMA1X_FTM8Ptr FormCDMA1X_FTM9Ptr FormCDMA1X_FTM_Tests1Ptr FormCommon_ETS_1Ptr FormCommon_NAM_1Ptr FormCommon_P2K_1Ptr FormCommon_P2K_2Ptr FormCommon_P2K_3Ptr FormCommon_P2K_4Ptr FormCommon_P2K_5Ptr FormCommon_P2K_6Ptr FormRCUpdatesPtr"
						Case SubMAType.iKeystone
							Family = "FormCommon_HeaderPtr|FormCommon_TabPtr|Common - Keystone|FormCDMA1X_Diag1Ptr FormCDMA1X_Diag2Ptr FormCDMA1X_Diag3Ptr FormCDMA1X_Diag4Ptr FormCDMA1X_FTM10Ptr FormCDMA1X_FTM11Ptr FormCDMA1X_FTM12Ptr FormCDMA1X_FTM13Ptr FormCDMA1X_FTM14Ptr FormCDMA1X_FTM15Ptr FormCDMA1X_FTM16Ptr FormCDMA1X_FTM17Ptr FormCDMA1X_FTM18Ptr FormCDMA1X_FTM19Ptr FormCDMA1X_FTM1Ptr FormCDMA1X_FTM21Ptr FormCDMA1X_FTM2Ptr FormCDMA1X_FTM3Ptr FormCDMA1X_FTM4Ptr FormCDMA1X_FTM5Ptr FormCDMA1X_FTM6Ptr FormCDMA1X_FTM7Ptr FormCDMA1X_FTM8Ptr FormCDMA1X_FTM9Ptr FormCDMA1X_FTM_Tests1Ptr FormCommon_ETS_1Ptr FormCommon_NAM_1Ptr FormCommon_P2K_1Ptr FormCommon_P2K_2Ptr FormCommon_P2K_3Ptr FormCommon_P2K_4Ptr FormCommon_P2K_5Ptr FormCommon_P2K_6Ptr FormRCUpdatesPtr"
						Case Else
							Family = "FormCommon_HeaderPtr|FormCommon_TabPtr|Common|FormCDMA1X_Diag1Ptr FormCDMA1X_Diag2Ptr FormCDMA1X_Diag3Ptr FormCDMA1X_Diag4Ptr FormCDMA1X_FTM10Ptr FormCDMA1X_FTM11Ptr FormCDMA1X_FTM12Ptr FormCDMA1X_FTM13Ptr FormCDMA1X_FTM14Ptr FormCDMA1X_FTM15Ptr FormCDMA1X_FTM16Ptr FormCDMA1X_FTM17Ptr FormCDMA1X_FTM18Ptr FormCDMA1X_FTM19Ptr FormCDMA1X_FTM1Ptr FormCDMA1X_FTM21Ptr FormCDMA1X_FTM2Ptr FormCDMA1X_FTM3Ptr FormCDMA1X_FTM4Ptr FormCDMA1X_FTM5Ptr FormCDMA1X_FTM6Ptr FormCDMA1X_FTM7Ptr FormCDMA1X_FTM8Ptr FormCDMA1X_FTM9Ptr FormCDMA1X_FTM_Tests1Ptr FormCommon_ETS_1Ptr FormCommon_NAM_1Ptr FormCommon_P2K_1Ptr FormCommon_P2K_2Ptr FormCommon_P2K_3Ptr FormCommon_P2K_4Ptr FormCommon_P2K_5Ptr FormCommon_P2K_6Ptr FormRCUpdatesPtr"
					End Select
			End Select

			'the forms of the family shown before are hidden
			For Each OldForm As System.Windows.Forms.Form In FamilyForms
				' Forms are hidden, not closed, so a later switch back to a family reuses the same
				' instances through FamilyForm.
				If Not OldForm.IsDisposed Then OldForm.Hide()
			Next
			' Tested after the hide loop, so an unmatched family still clears the screen, and
			' before the saves, so LastMA and LastSubMA keep the last family that actually loaded.
			If Family = "" Then Exit Sub
			' Parts(0) to Parts(3) are indexed without a length check, so every description needs
			' all four parts.
			Parts = Split(Family, "|")
			' The caption part, e.g. "CDMA1X - MSM 6500" for i6500, is set before
			' SetRadioCommVersion is called.
			MACaption = Parts(2)
			SetRadioCommVersion()
			' Str puts a leading space before a non-negative number, e.g. Str(3) gives " 3"; Trim
			' stores "3".
			SaveSetting("RadioComm", "Settings", "LastMA", Trim(Str(MA)))
			SaveSetting("RadioComm", "Settings", "LastSubMA", Trim(Str(SubMA)))

			' Pages are built before the header and tab, each inside its own Try so one broken
			' pointer name does not stop the rest.
			For Each Page As String In Split(Parts(3), " ")
				Try
					' Called only for what it does to the form: creating it if needed, parenting
					' it to this window and recording it in FamilyForms. The pages themselves are
					' not shown here.
					FamilyForm(Page)
				Catch ex As System.Exception
					'a page that fails to build leaves the others working
					ErrorHandler(ex, "", Nothing, Nothing)
				End Try
			Next
			' Outside the per-page Try: a failure building the header or tab goes to the outer
			' handler and leaves the tab unshown.
			Header = FamilyForm(Parts(0))
			' The header sits at the top-left of the client area and the tab form 145 pixels below
			' it; FamilyForm has set StartPosition to Manual so these locations are kept.
			Header.Location = New System.Drawing.Point(0, 0)
			Header.Show()
			Tab = FamilyForm(Parts(1))
			Tab.Location = New System.Drawing.Point(0, 145)
			'the tab form takes the focus back after each click: its page stays in front of it
			Dim TabMain As System.Windows.Forms.Control = Tab.Controls("TabMain")
			' Removing first keeps TabFocused attached just once, since a tab form reused from an
			' earlier load of the same family already has the handlers; RemoveHandler on a handler
			' that is not attached does nothing.
			RemoveHandler TabMain.GotFocus, AddressOf TabFocused
			RemoveHandler TabMain.Click, AddressOf TabFocused
			AddHandler TabMain.GotFocus, AddressOf TabFocused
			AddHandler TabMain.Click, AddressOf TabFocused
			Tab.Show()
			' Cleared before the first tab's click handler runs below.
			OldMasterMode = ""
			'the first tab's page
			CallByName(Tab, "TabMain_Click", CallType.Method, Tab.Controls("TabMain"), New System.EventArgs())
			' Runs once by hand after the first page is chosen, so the pages shown come up in
			' front of the tab form before the user clicks anything.
			TabFocused(TabMain, New System.EventArgs())
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	''' <summary>The tab strip's form lies under its pages: when it takes the focus, the pages shown come back in front.</summary>
	Private Sub TabFocused(ByVal sender As Object, ByVal e As System.EventArgs)
		' Forms of earlier families are skipped because they were hidden, and the tab form itself
		' is skipped through FindForm so it does not raise itself over its pages. Forms are raised
		' in FamilyForms order, so when visible forms overlap, the one added last ends up in
		' front.
		For Each Page As System.Windows.Forms.Form In FamilyForms
			If Page IsNot CType(sender, System.Windows.Forms.Control).FindForm() AndAlso Not Page.IsDisposed AndAlso Page.Visible Then Page.BringToFront()
		Next
	End Sub

	''' <summary>The form a global pointer (e.g. "FormCDMA1X_FTM1Ptr") names, created as a child of this window when missing.</summary>
	Private Function FamilyForm(ByVal PtrName As String) As System.Windows.Forms.Form
		' GetField returns Nothing for an unknown name, and the GetValue below then throws, which
		' formMDIMain_Load's per-page Catch reports.
		Dim Field As System.Reflection.FieldInfo = GetType(ModuleGlobalVariables).GetField(PtrName)
		' Nothing as the target reads the field as shared; an instance field would throw here.
		Dim Child As System.Windows.Forms.Form = CType(Field.GetValue(Nothing), System.Windows.Forms.Form)
		If Child Is Nothing OrElse Child.IsDisposed Then
			' The field's declared type needs a public parameterless constructor. The new form is
			' stored back in the field, so other code that reads the pointer sees the same
			' instance.
			Child = CType(Activator.CreateInstance(Field.FieldType), System.Windows.Forms.Form)
			Field.SetValue(Nothing, Child)
		End If
		' Parented only once; Manual start position keeps the Location the caller sets instead of
		' letting Windows Forms choose one.
		If Child.MdiParent Is Nothing Then
			Child.StartPosition = System.Windows.Forms.FormStartPosition.Manual
			Child.MdiParent = Me
		End If
		' The same form can appear in several families, e.g. FormRCUpdatesPtr is in every list, so
		' Contains keeps it in FamilyForms only once.
		If Not FamilyForms.Contains(Child) Then FamilyForms.Add(Child)
		Return Child
	End Function

	''' <summary>Start: window placement, the saved settings in menus, status bar and driver, custom buttons, applications.</summary>
	Private Sub LoadSettingsDisplay()
		' Window placement is restored only when Height.NET has been saved; Val turns a missing or
		' non-numeric Width, Top or Left entry into 0.
		If GetSetting("RadioComm", "WindowState", "Height.NET", "") <> "" Then
			Me.Height = CInt(Val(GetSetting("RadioComm", "WindowState", "Height.NET", "")))
			Me.Width = CInt(Val(GetSetting("RadioComm", "WindowState", "Width.NET", "")))
			Me.Top = CInt(Val(GetSetting("RadioComm", "WindowState", "Top.NET", "")))
			Me.Left = CInt(Val(GetSetting("RadioComm", "WindowState", "Left.NET", "")))
		End If
		SetRadioCommVersion()

		'comm mode: the link is set up as it was left
		Select Case CommMode
			Case CommModeType.RS232
				SetupCommPort(CommPort, BaudRate)
			Case CommModeType.GNPOUSB : SelectCommMode("USB")
			Case CommModeType.PSTUSB : SelectCommMode("PSTUSB")
			Case CommModeType.MLINKUSB : SelectCommMode("MLINKUSB")
			Case CommModeType.TCPIPUSB : SelectCommMode("TCPIPUSB")
			Case CommModeType.PSTTCPIPUSB : SelectCommMode("PSTTCPIPUSB")
			Case CommModeType.MLINKTCPIPUSB : SelectCommMode("MLINKTCPIPUSB")
			Case CommModeType.TCPIP : SelectCommMode("TCPIP")
			Case CommModeType.MLINKTCPIP : SelectCommMode("MLINKTCPIP")
		End Select
		ShowCommMode()

		'timeouts, retries, format, SPPT, baud rates, virtual port, logging
		For Each Item As System.Windows.Forms.MenuItem In New System.Windows.Forms.MenuItem() {MenuCmdTimeout1, MenuCmdTimeout3, MenuCmdTimeout5, MenuCmdTimeout10, MenuCmdTimeout15, MenuCmdTimeout20, MenuCmdTimeout30}
			Item.Checked = (Val(Item.Text) = CmdTimeout)
		Next
		' Checked when no preset matches; e.g. a CmdTimeout of 8 checks this item and labels it
		' "User Def (8 Sec)".
		MenuCmdTimeoutUser.Checked = Not (MenuCmdTimeout1.Checked Or MenuCmdTimeout3.Checked Or MenuCmdTimeout5.Checked Or MenuCmdTimeout10.Checked Or MenuCmdTimeout15.Checked Or MenuCmdTimeout20.Checked Or MenuCmdTimeout30.Checked)
		If MenuCmdTimeoutUser.Checked Then MenuCmdTimeoutUser.Text = "User Def (" & CmdTimeout & " Sec)"
		' The driver gets the timeout here at start; its answer in AnsGeneral is not examined.
		AnsGeneral = CommP2KPtr.SetCmdTimeout(CmdTimeout)
		StatusBarCT.Text = " CT: " & CStr(CmdTimeout) & " "
		' 600 is the only FSAC preset, so any other value checks the user-defined item.
		MenuFSACCmdTime600.Checked = (FSACCmdTimeout = 600)
		MenuFSACCmdTimeUser.Checked = Not MenuFSACCmdTime600.Checked
		If MenuFSACCmdTimeUser.Checked Then MenuFSACCmdTimeUser.Text = "User Def (" & FSACCmdTimeout & " Sec)"
		' A CmdRetries outside 0 to 3 leaves all four retry items unchecked while the status bar
		' still shows the value.
		MenuCmdRetries0.Checked = (CmdRetries = 0)
		MenuCmdRetries1.Checked = (CmdRetries = 1)
		MenuCmdRetries2.Checked = (CmdRetries = 2)
		MenuCmdRetries3.Checked = (CmdRetries = 3)
		StatusBarCR.Text = " CR: " & CStr(CmdRetries) & " "
		' The click handlers are called directly so the format is also sent to the driver, saved
		' and shown; any stored value other than "P2K05" ends up as "P2K" and is saved that way.
		If CmdFormat = "P2K05" Then MenuCmdFormatP2K05_Click(Me, New System.EventArgs()) Else MenuCmdFormatP2K_Click(Me, New System.EventArgs())
		MenuItemIncludeSPPT.Checked = (SPPTState = "TRUE")
		MenuItemExcludeSPPT.Checked = (SPPTState <> "TRUE")
		' Only 115200 is recognised for each baud setting; any other value, e.g. 57600 for
		' BaudRateQC, checks the lower-rate item.
		MenuBaudRateP2K19200.Checked = (BaudRateP2K <> 115200)
		MenuBaudRateP2K115200.Checked = (BaudRateP2K = 115200)
		MenuBaudRateQC38400.Checked = (BaudRateQC <> 115200)
		MenuBaudRateQC115200.Checked = (BaudRateQC = 115200)
		MenuBaudRateDefault19200.Checked = (BaudRateDefault <> 115200)
		MenuBaudRateDefault115200.Checked = (BaudRateDefault = 115200)
		' If either stored virtual port is non-zero, the enable handler hands both to the drivers;
		' with both at 0 the drivers are left as they are.
		If VirtualPortQC <> 0 Or VirtualPortP2K <> 0 Then mnuEnableVirtualPort_Click(Me, New System.EventArgs())
		MenuTestCommandLogging.Checked = (GetSetting("RadioComm", "Settings", "TestCommandLogging", "FALSE") = "TRUE")
		' The QC port choice always starts at 11008 here; the 11004 choice is not read from the
		' saved settings.
		MenuItemQCPort11008.Checked = True
		If Not RCCopyright Is Nothing Then StatusBarCopyright.Text = " " & RCCopyright.Copyright & " "

		'the custom buttons beside the pages
		FormCustomButtonsPtr.MdiParent = Me
		' The custom buttons form is placed at x 920 along the top edge of the client area.
		FormCustomButtonsPtr.Location = New System.Drawing.Point(920, 0)
		FormCustomButtonsPtr.Show()
		' The buttons are created after the form is shown and parented.
		CreateCustomButtons()

		PopulateAppsList()
		' A missing key reads as "TRUE", so update checking is on until the user turns it off.
		MenuCheckforProgramUpdates.Checked = (GetSetting("RadioComm", "Settings", "CheckForProgramUpdates", "TRUE") = "TRUE")
		If MenuCheckforProgramUpdates.Checked Then CheckForProgramFlags()
	End Sub

	''' <summary>Sets up the driver link for a comm mode name of SetupUSBMode and shows it.</summary>
	Private Sub SelectCommMode(ByVal Mode As String)
		' Leaving RS232 with an open port number releases the serial port through SetupCommPort(0,
		' 0) before the USB or network link is set up.
		If CommMode = CommModeType.RS232 And CommPort > 0 Then SetupCommPort(0, 0)
		'QC commands use the MODEM names of the USB drivers and the QC port on the USB LAN
		If MasterMode = "QC" And Mode.EndsWith("USB") And InStr(Mode, "TCPIP") = 0 Then Mode = Mode & "MODEM"
		' USB LAN modes get port 11000, or for QC the port chosen in the QC port menu (11004 or
		' 11008). This only sets the global; it is not saved here.
		If InStr(Mode, "TCPIPUSB") > 0 Then NetworkSocketsPort = IIf(MasterMode = "QC", IIf(MenuItemQCPort11004.Checked, 11004, 11008), 11000)
		SetupUSBMode(Mode)
		ShowCommMode()
		' The COM port and baud panels are blanked because no serial port is in use in these
		' modes.
		StatusBarCP.Text = ""
		StatusBarBR.Text = ""
		' Runs for any name containing TCPIP, USB LAN modes included.
		If InStr(Mode, "TCPIP") > 0 Then GetIPandPort()
	End Sub

	''' <summary>The menu check and status bar panel of CommMode.</summary>
	Private Sub ShowCommMode()
		MenuRS232.Checked = (CommMode = CommModeType.RS232)
		MenuGNPOUSB.Checked = (CommMode = CommModeType.GNPOUSB)
		MenuPSTUSB.Checked = (CommMode = CommModeType.PSTUSB)
		MenuMLinkUSB.Checked = (CommMode = CommModeType.MLINKUSB)
		MenuGNPOTCPIPUSB.Checked = (CommMode = CommModeType.TCPIPUSB)
		MenuPSTTCPIPUSB.Checked = (CommMode = CommModeType.PSTTCPIPUSB)
		MenuMLinkTCPIPUSB.Checked = (CommMode = CommModeType.MLINKTCPIPUSB)
		MenuTCPIP.Checked = (CommMode = CommModeType.TCPIP)
		MenuMLINKTCPIP.Checked = (CommMode = CommModeType.MLINKTCPIP)
		' Choose is 1-based, so the name order must follow the numeric values of CommModeType; a
		' value outside 1 to 9 gives Nothing and an empty mode name. MenuItemQCPort11008_Click and
		' MenuItemQCPort11004_Click look for "USB LAN" in this text.
		StatusBarCM.Text = " Mode: " & Choose(CommMode, "RS232", "GNPO USB", "GNPO USB LAN", "GNPO TCPIP", "PST USB", "PST USB LAN", "M-Link USB", "M-Link USB LAN", "M-Link TCPIP") & " "
	End Sub

	Public Sub MenuRS232_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuRS232.Click
		Try
			' The USB link is shut down before switching, so USB and serial are never set up
			' together by this handler.
			SetupUSBMode("SHUTDOWN")
			CommMode = CommModeType.RS232
			SaveSetting("RadioComm", "Settings", "CommMode", Trim(Str(CommMode)))
			' A saved port of 0 or below falls back to COM1.
			If CommPort <= 0 Then CommPort = 1
			SetupCommPort(CommPort, BaudRate)
			ShowCommMode()
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Public Sub MenuGNPOUSB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuGNPOUSB.Click
		Try
			' Each comm mode item passes SelectCommMode the mode name SetupUSBMode expects; errors
			' go to ErrorHandler.
			SelectCommMode("USB")
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Public Sub MenuPSTUSB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuPSTUSB.Click
		Try
			SelectCommMode("PSTUSB")
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Public Sub MenuMLinkUSB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuMLinkUSB.Click
		Try
			SelectCommMode("MLINKUSB")
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Public Sub MenuGNPOTCPIPUSB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuGNPOTCPIPUSB.Click
		Try
			SelectCommMode("TCPIPUSB")
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Public Sub MenuPSTTCPIPUSB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuPSTTCPIPUSB.Click
		Try
			SelectCommMode("PSTTCPIPUSB")
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Public Sub MenuMLinkTCPIPUSB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuMLinkTCPIPUSB.Click
		Try
			SelectCommMode("MLINKTCPIPUSB")
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Public Sub MenuTCPIP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuTCPIP.Click
		Try
			SelectCommMode("TCPIP")
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Public Sub MenuMLINKTCPIP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuMLINKTCPIP.Click
		Try
			SelectCommMode("MLINKTCPIP")
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Public Sub MenuTCPIPSettingsSetIPPort_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuTCPIPSettingsSetIPPort.Click
		Try
			InputAnswer = InputBox("Enter the IP address of the radio.", "Set IP and Port", NetworkSocketsIP)
			' InputBox returns "" on Cancel or a blank entry, which leaves IP and port unchanged.
			If InputAnswer = "" Then Exit Sub
			NetworkSocketsIP = InputAnswer
			InputAnswer = InputBox("Enter the port number.", "Set IP and Port", CStr(NetworkSocketsPort))
			' A non-numeric or non-positive answer keeps the current port, e.g. "abc" gives Val 0,
			' but the IP entered above is still applied.
			If Val(InputAnswer) > 0 Then NetworkSocketsPort = CInt(Val(InputAnswer))
			SetIPPort(NetworkSocketsIP, NetworkSocketsPort)
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	''' <summary>Keeps the IP and port (keys SocketsIP, SocketsPort), hands them to the driver and shows them.</summary>
	Public Sub SetIPPort(ByVal IP As String, ByVal Port As Integer)
		' Globals first, then the saved settings, then the driver, so the values survive a restart
		' even if the driver call throws.
		NetworkSocketsIP = IP
		NetworkSocketsPort = Port
		SaveSetting("RadioComm", "Settings", "SocketsIP", IP)
		SaveSetting("RadioComm", "Settings", "SocketsPort", CStr(Port))
		AnsGeneral = CommP2KPtr.SetSocketsInfo(IP, Port)
		GetIPandPort()
	End Sub

	Public Sub MenuItemQCPort11008_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItemQCPort11008.Click
		Try
			MenuItemQCPort11008.Checked = True
			MenuItemQCPort11004.Checked = False
			' The port is re-sent only in QC mode with a USB LAN mode active, judged from the
			' status bar text ShowCommMode writes; otherwise the choice waits for the next
			' SelectCommMode.
			If MasterMode = "QC" And InStr(StatusBarCM.Text, "USB LAN") > 0 Then SetIPPort(NetworkSocketsIP, 11008)
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Public Sub MenuItemQCPort11004_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItemQCPort11004.Click
		Try
			MenuItemQCPort11008.Checked = False
			MenuItemQCPort11004.Checked = True
			If MasterMode = "QC" And InStr(StatusBarCM.Text, "USB LAN") > 0 Then SetIPPort(NetworkSocketsIP, 11004)
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Public Sub mnuEnableVirtualPort_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuEnableVirtualPort.Click
		Try
			mnuEnableVirtualPort.Checked = True
			mnuDisableVirtualPort.Enabled = True
			mnuSetVirtualPort.Enabled = True
			' Both drivers get their stored port as text; a port of 0 is sent as "0".
			CommP2KPtr.Virtual_Port = CStr(VirtualPortP2K)
			CommQCPtr.Virtual_Port = CStr(VirtualPortQC)
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Public Sub mnuDisableVirtualPort_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuDisableVirtualPort.Click
		Try
			mnuEnableVirtualPort.Checked = False
			mnuDisableVirtualPort.Enabled = False
			mnuSetVirtualPort.Enabled = False
			' Both ports are zeroed and saved, so LoadSettingsDisplay will not re-enable the
			' virtual port at the next start.
			CommP2KPtr.Virtual_Port = "0"
			CommQCPtr.Virtual_Port = "0"
			VirtualPortQC = 0
			VirtualPortP2K = 0
			SaveSetting("RadioComm", "Settings", "VirtualPortQC", "0")
			SaveSetting("RadioComm", "Settings", "VirtualPortP2K", "0")
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Public Sub mnuSetVirtualPort_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSetVirtualPort.Click
		Try
			' The default shown is the stored port of the current MasterMode, QC or otherwise P2K.
			InputAnswer = InputBox("Enter the virtual COM port number for " & MasterMode & " commands.", "Set Virtual Port", CStr(IIf(MasterMode = "QC", VirtualPortQC, VirtualPortP2K)))
			If InputAnswer = "" Then Exit Sub
			' Val turns non-numeric input into 0, and CShort rounds a fraction (3.7 gives 4) and
			' throws OverflowException above 32767, which ErrorHandler reports.
			SetVirtualPort(CShort(Val(InputAnswer)))
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	''' <summary>The virtual port of the current MasterMode, kept (keys VirtualPortQC / VirtualPortP2K) and handed to the driver.</summary>
	Public Sub SetVirtualPort(ByVal Port As Short)
		' Only the current MasterMode's port is changed and saved; the enable handler then hands
		' both ports to the drivers.
		If MasterMode = "QC" Then
			VirtualPortQC = Port
			SaveSetting("RadioComm", "Settings", "VirtualPortQC", CStr(Port))
		Else
			VirtualPortP2K = Port
			SaveSetting("RadioComm", "Settings", "VirtualPortP2K", CStr(Port))
		End If
		mnuEnableVirtualPort_Click(Me, New System.EventArgs())
	End Sub

	Public Sub MenuCmdFormatP2K_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuCmdFormatP2K.Click
		Try
			' The driver is told first: if that call throws, CmdFormat, the menu checks and the
			' saved setting stay as they were.
			AnsGeneral = CommP2KPtr.SetCommandFormat("P2K")
			CmdFormat = "P2K"
			MenuCmdFormatP2K.Checked = True
			MenuCmdFormatP2K05.Checked = False
			SaveSetting("RadioComm", "Settings", "CommandFormat", CmdFormat)
			StatusBarCF.Text = "CF: " & CmdFormat
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Public Sub MenuCmdFormatP2K05_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuCmdFormatP2K05.Click
		Try
			AnsGeneral = CommP2KPtr.SetCommandFormat("P2K05")
			CmdFormat = "P2K05"
			MenuCmdFormatP2K.Checked = False
			MenuCmdFormatP2K05.Checked = True
			SaveSetting("RadioComm", "Settings", "CommandFormat", CmdFormat)
			StatusBarCF.Text = "CF: " & CmdFormat
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Public Sub MenuItemIncludeSPPT_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItemIncludeSPPT.Click
		Try
			SPPTState = "TRUE"
			MenuItemIncludeSPPT.Checked = True
			MenuItemExcludeSPPT.Checked = False
			SaveSetting("RadioComm", "Settings", "SPPTState", SPPTState)
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Public Sub MenuItemExcludeSPPT_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItemExcludeSPPT.Click
		Try
			SPPTState = "FALSE"
			MenuItemIncludeSPPT.Checked = False
			MenuItemExcludeSPPT.Checked = True
			SaveSetting("RadioComm", "Settings", "SPPTState", SPPTState)
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Public Sub MenuTestCommandLogging_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuTestCommandLogging.Click
		Try
			'each test command is then added to TestCommandLog.txt in the application folder
			MenuTestCommandLogging.Checked = Not MenuTestCommandLogging.Checked
			' Saved as "TRUE" or "FALSE", the form LoadSettingsDisplay reads back at start.
			SaveSetting("RadioComm", "Settings", "TestCommandLogging", IIf(MenuTestCommandLogging.Checked, "TRUE", "FALSE"))
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Public Sub MenuSearchForDevices_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuSearchForDevices.Click
		' Starts at 0 so that, unless FindDevice sets it, the search reads as finding nothing;
		' only a value of 1 counts as a found device.
		Dim Results As Object = 0
		Try
			FindDevice(False, Results)
			If Results = 1 Then
				UpdateConnectedDeviceName()
			Else
				StatusBarUSB.Text = " USB: No device found "
			End If
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Public Sub MenuItemDriverDetails_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItemDriverDetails.Click
		Try
			'what the phone driver reports, in the status window
			PrintStatus("NEW", 0)
			' The driver's assembly file path and its file version, read with FileVersionInfo.
			PrintStatus("Driver: " & CommP2KPtr.GetType().Assembly.Location & " " & System.Diagnostics.FileVersionInfo.GetVersionInfo(CommP2KPtr.GetType().Assembly.Location).FileVersion, 0)
			PrintStatus("Comm Mode: " & CommP2KPtr.Com_Mode, 0)
			PrintStatus("Command Format: " & CommP2KPtr.Command_Format, 0)
			PrintStatus("COM Port: " & CommP2KPtr.COM_PortNumber & "  Baud Rate: " & CommP2KPtr.COM_BaudRate & "  Timeout: " & CommP2KPtr.COM_CmdTimeout, 0)
			PrintStatus("IP|Port: " & CommP2KPtr.COM_IP_PORT & "  Virtual Port: " & CommP2KPtr.Virtual_Port, 0)
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Public Sub MenuItemCommonApplicationInformation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItemCommonApplicationInformation.Click
		Try
			' An empty ThirdPartyAppDetails shows the fallback message instead of an empty box.
			IntResponse = MsgBox(IIf(ThirdPartyAppDetails = "", "No common applications found.", ThirdPartyAppDetails), MsgBoxStyle.Information, "Common Application Information")
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Public Sub MenuCheckforProgramUpdates_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuCheckforProgramUpdates.Click
		Try
			' Toggles the check, saves it, and runs the check at once when it has just been turned
			' on.
			MenuCheckforProgramUpdates.Checked = Not MenuCheckforProgramUpdates.Checked
			SaveSetting("RadioComm", "Settings", "CheckForProgramUpdates", IIf(MenuCheckforProgramUpdates.Checked, "TRUE", "FALSE"))
			If MenuCheckforProgramUpdates.Checked Then CheckForProgramFlags()
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Public Sub MenuFlash_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuFlash.Click
		Try
			' An existing flash form is brought to the front; otherwise a new one is created,
			' centred and parented.
			If FormFlashPtr IsNot Nothing Then
				FormFlashPtr.BringToFront()
			Else
				FormFlashPtr = New FormFlash()
				FormFlashPtr.MdiParent = Me
				FormFlashPtr.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
				FormFlashPtr.Show()
			End If
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Public Sub MenuItemP2KCommandCalc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItemP2KCommandCalc.Click
		Try
			' A closed calculator form is disposed, so it is created again rather than brought to
			' the front.
			If FormP2KCommandCalcPtr IsNot Nothing AndAlso Not FormP2KCommandCalcPtr.IsDisposed Then
				FormP2KCommandCalcPtr.BringToFront()
			Else
				FormP2KCommandCalcPtr = New FormP2KCommandCalc()
				FormP2KCommandCalcPtr.MdiParent = Me
				FormP2KCommandCalcPtr.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
				FormP2KCommandCalcPtr.Show()
			End If
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Public Sub mnuMainMA3G6246_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMainMA3G6246.Click
		' Each Main > MA item passes a fixed MA and SubMA pair to SelectFamily.
		SelectFamily(MAType.i3G, SubMAType.i6246)
	End Sub

	Public Sub mnuMainMA3G6280_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMainMA3G6280.Click
		SelectFamily(MAType.i3G, SubMAType.i6280)
	End Sub

	Public Sub mnuMainMA3GAllOther_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMainMA3GAllOther.Click
		SelectFamily(MAType.i3G, SubMAType.i3gallothers)
	End Sub

	Public Sub mnuMainMA3GSM7201_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMainMA3GSM7201.Click
		SelectFamily(MAType.i3GSM, SubMAType.i7201)
	End Sub

	Public Sub mnuMainMA3GSMAllOther_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMainMA3GSMAllOther.Click
		SelectFamily(MAType.i3GSM, SubMAType.i3gsmallothers)
	End Sub

	Public Sub mnuMainMACDMA1X6x50_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMainMACDMA1X6x50.Click
		SelectFamily(MAType.CDMA1X, SubMAType.i6x50)
	End Sub

	Public Sub mnuMainMACDMA1X6800_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMainMACDMA1X6800.Click
		SelectFamily(MAType.CDMA1X, SubMAType.i6800)
	End Sub

	Public Sub mnuMainMACDMA1X60x0_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMainMACDMA1X60x0.Click
		SelectFamily(MAType.CDMA1X, SubMAType.i60x0)
	End Sub

	Public Sub mnuMainMACDMA1X60x5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMainMACDMA1X60x5.Click
		SelectFamily(MAType.CDMA1X, SubMAType.i60x5)
	End Sub

	Public Sub mnuMainMACDMA1X4G_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMainMACDMA1X4G.Click
		SelectFamily(MAType.CDMA1X, SubMAType.iWiMax)
	End Sub

	Public Sub mnuMainMACDMA1X7500_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMainMACDMA1X7500.Click
		SelectFamily(MAType.CDMA1X, SubMAType.i7500)
	End Sub

	Public Sub mnuMainMACDMA1X7500A_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMainMACDMA1X7500A.Click
		SelectFamily(MAType.CDMA1X, SubMAType.i7500a)
	End Sub

	Public Sub mnuMainMACommonAllOther_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMainMACommonAllOther.Click
		SelectFamily(MAType.Common, SubMAType.icommonallothers)
	End Sub

	Public Sub mnuMainMACommonMDM6x00_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMainMACommonMDM6x00.Click
		SelectFamily(MAType.Common, SubMAType.i6x00)
	End Sub

	Public Sub mnuMainMACommonKeystone_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMainMACommonKeystone.Click
		SelectFamily(MAType.Common, SubMAType.iKeystone)
	End Sub

	Public Sub mnuMainMAGSM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMainMAGSM.Click
		'GSM keeps 7201 as its SubMA, else all others (as Start does)
		SelectFamily(MAType.GSM, IIf(SubMA = SubMAType.i7201, SubMAType.i7201, SubMAType.i3gsmallothers))
	End Sub

	''' <summary>Main > MA: the family's header, tab and first page, as the CDMA1X items do.</summary>
	Private Sub SelectFamily(ByVal NewMA As MAType, ByVal NewSubMA As SubMAType)
		Try
			SkipDeviceNotificationinWndProc = True
			MA = NewMA
			SubMA = NewSubMA
			' Reuses the load handler; MainLoaded is already True, so only the family is rebuilt
			' and the settings are not applied again.
			formMDIMain_Load(Me, New System.EventArgs())
			' The pointer has just been filled by FamilyForm, since every CDMA1X page list
			' includes FormCDMA1X_P2K1Ptr; its load handler is run again for the new SubMA.
			If MA = MAType.CDMA1X Then FormCDMA1X_P2K1Ptr.formCDMA1X_P2K1_Load(FormCDMA1X_P2K1Ptr, New System.EventArgs())
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

End Class
