' Menu handlers for the main MDI window, all sharing module-level globals such as MA, SubMA, the
' baud-rate values, the child-form pointers and CommP2KPtr. Closing the window and the Exit item
' run the same steps: shut down USB mode unless RunFromPTE, then save the window geometry with
' SaveSetting under "RadioComm"/"WindowState". Model items set MA and SubMA, then rerun the load
' routines of the main form and of the CDMA1X child forms so they rebuild from the new values.
' Tool items keep one child-form instance per pointer and reuse it. Baud-rate and retry items keep
' the global value, the menu check marks and the stored setting in step.
#Region " Option & Imports "
Option Explicit On 
#End Region


Partial Friend Class FormMDIMain
	Inherits System.Windows.Forms.Form


	''' <summary>
	''' Runs when the main window closes. The geometry is saved only when the window is not
	''' minimized, so the stored values describe a window in a shown state. The empty Catch swallows
	''' any failure from the USB shutdown or the saves, so an error here never reaches the user on
	''' close.
	''' </summary>
	Private Sub formMDIMain_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
		Try
			If RunFromPTE = False Then
				SetupUSBMode("SHUTDOWN")
			End If

			' The size and position are read through FormMDIMainPtr rather than Me, so this relies
			' on that pointer referring to the main form at close time.
			If FormMDIMainPtr.WindowState <> System.Windows.Forms.FormWindowState.Minimized Then
				Dim FormMDIMain_Height, FormMDIMain_Left, FormMDIMain_Top, FormMDIMain_Width As Integer
				FormMDIMain_Height = FormMDIMainPtr.Height
				FormMDIMain_Width = FormMDIMainPtr.Width
				FormMDIMain_Top = FormMDIMainPtr.Top
				FormMDIMain_Left = FormMDIMainPtr.Left

				' Str puts a leading space before non-negative numbers, which Trim removes. For
				' example, a height of 800 becomes " 800" and is stored as "800", while -8 stays
				' "-8".
				SaveSetting("RadioComm", "WindowState", "Height.NET", Trim(Str(FormMDIMain_Height)))
				SaveSetting("RadioComm", "WindowState", "Width.NET", Trim(Str(FormMDIMain_Width)))
				SaveSetting("RadioComm", "WindowState", "Top.NET", Trim(Str(FormMDIMain_Top)))
				SaveSetting("RadioComm", "WindowState", "Left.NET", Trim(Str(FormMDIMain_Left)))
			End If
		Catch exc As System.Exception

		End Try

	End Sub

	Public Sub MenuAbout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuAbout.Click
		Try
			If FormAboutPtr Is Nothing Then
				FormAboutPtr = New FormAbout()
			End If

			FormAboutPtr.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
			FormAboutPtr.Show()
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	''' <summary>
	''' Picks the manual that matches the build type and opens it with whatever program the shell
	''' associates with the file.
	''' </summary>
	Public Sub MenuHelpManual_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuHelpManual.Click
		Try
			Dim strAcrobat As String 

            ' Only the five listed ODM compile types get the ODM manual. Every other CompileType
            ' gets the standard manual.
            If Compile = CompileType.GSMODM Or Compile = CompileType.GSMODMBasic Or Compile = CompileType.i3GODM Or Compile = CompileType.CDMAODM Or Compile = CompileType.CommonODMMotOnly Then
                strAcrobat = IO.Path.Combine(RCAppPath, "RadioComm_ODM_UserManual.pdf")
            Else
                strAcrobat = IO.Path.Combine(RCAppPath, "RadioComm_UserManual.pdf")
            End If

			Try
				' Any failure to launch, whether the file is missing or no application is
				' associated with it, is caught by the inner Try. That Try shows the Acrobat
				' message and exits, so the outer ErrorHandler sees only failures from building
				' the path.
				System.Diagnostics.Process.Start(strAcrobat)
			Catch exc As System.Exception
				MessageBox.Show("Error in opening RadioComm User Manual.  Make sure you have Adobe Acrobat Reader installed on your computer.", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
				Exit Sub
			End Try

		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	''' <summary>
	''' Repeats the close-time USB shutdown and geometry save before End. End stops the program at
	''' once without the normal form-closing sequence, so without this copy those steps would be
	''' skipped on Exit.
	''' </summary>
	Public Sub MenuExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuExit.Click
		Try
			If RunFromPTE = False Then
				SetupUSBMode("SHUTDOWN")
			End If

			If FormMDIMainPtr.WindowState <> System.Windows.Forms.FormWindowState.Minimized Then
				Dim FormMDIMain_Height, FormMDIMain_Left, FormMDIMain_Top, FormMDIMain_Width As Integer
				FormMDIMain_Height = FormMDIMainPtr.Height
				FormMDIMain_Width = FormMDIMainPtr.Width
				FormMDIMain_Top = FormMDIMainPtr.Top
				FormMDIMain_Left = FormMDIMainPtr.Left

				SaveSetting("RadioComm", "WindowState", "Height.NET", Trim(Str(FormMDIMain_Height)))
				SaveSetting("RadioComm", "WindowState", "Width.NET", Trim(Str(FormMDIMain_Width)))
				SaveSetting("RadioComm", "WindowState", "Top.NET", Trim(Str(FormMDIMain_Top)))
				SaveSetting("RadioComm", "WindowState", "Left.NET", Trim(Str(FormMDIMain_Left)))
			End If

			End
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	''' <summary>
	''' Every model item follows one sequence: set the skip flag, set MA to CDMA1X with a specific
	''' SubMA, rerun the main form's load, then rerun the child form loads. The main load runs
	''' first, and the child loads follow it so they see the new MA and SubMA. The skip flag is set
	''' to True here and not cleared in this handler.
	''' </summary>
	Public Sub mnuMainMACDMA1X_iDEN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMainMACDMA1X_iDEN.Click
		Try
			SkipDeviceNotificationinWndProc = True

			MA = MAType.CDMA1X
			SubMA = SubMAType.i510x_iden

			formMDIMain_Load(Me, New System.EventArgs())
			FormCDMA1X_P2K1Ptr.formCDMA1X_P2K1_Load(FormCDMA1X_P2K1Ptr, New System.EventArgs())
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Public Sub mnuMainMACDMA1X510x_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMainMACDMA1X510x.Click
		Try
			SkipDeviceNotificationinWndProc = True

			MA = MAType.CDMA1X
			SubMA = SubMAType.i510x

			formMDIMain_Load(Me, New System.EventArgs())
			FormCDMA1X_P2K1Ptr.formCDMA1X_P2K1_Load(FormCDMA1X_P2K1Ptr, New System.EventArgs())
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Public Sub mnuMainMACDMA1X6050_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMainMACDMA1X6050.Click
		Try
			SkipDeviceNotificationinWndProc = True

			MA = MAType.CDMA1X
			SubMA = SubMAType.i6050

			formMDIMain_Load(Me, New System.EventArgs())
			FormCDMA1X_P2K1Ptr.formCDMA1X_P2K1_Load(FormCDMA1X_P2K1Ptr, New System.EventArgs())
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Public Sub mnuMainMACDMA1X6100_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMainMACDMA1X6100.Click
		Try
			SkipDeviceNotificationinWndProc = True

			MA = MAType.CDMA1X
			SubMA = SubMAType.i6100

			formMDIMain_Load(Me, New System.EventArgs())
			FormCDMA1X_P2K1Ptr.formCDMA1X_P2K1_Load(FormCDMA1X_P2K1Ptr, New System.EventArgs())
			' Only the 6100, 6300 and 6500 items also reload the FTM1 form. The iDEN, 510x and
			' 6050 items reload only the P2K1 form.
			FormCDMA1X_FTM1Ptr.FormCDMA1X_FTM1_Load(FormCDMA1X_FTM1Ptr, New System.EventArgs())
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Public Sub mnuMainMACDMA1X6300_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuMainMACDMA1X6300.Click
		Try
			SkipDeviceNotificationinWndProc = True

			MA = MAType.CDMA1X
			SubMA = SubMAType.i6300

			formMDIMain_Load(Me, New System.EventArgs())
			FormCDMA1X_P2K1Ptr.formCDMA1X_P2K1_Load(FormCDMA1X_P2K1Ptr, New System.EventArgs())
            FormCDMA1X_FTM1Ptr.FormCDMA1X_FTM1_Load(FormCDMA1X_FTM1Ptr, New System.EventArgs())
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub mnuMainMACDMA1X6500_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMainMACDMA1X6500.Click
        Try
            SkipDeviceNotificationinWndProc = True

            MA = MAType.CDMA1X
            SubMA = SubMAType.i6500

            Me.formMDIMain_Load(Me, New System.EventArgs())
            FormCDMA1X_P2K1Ptr.formCDMA1X_P2K1_Load(FormCDMA1X_P2K1Ptr, New System.EventArgs())
            FormCDMA1X_FTM1Ptr.FormCDMA1X_FTM1_Load(FormCDMA1X_FTM1Ptr, New System.EventArgs())
        Catch ex As System.Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub


	''' <summary>
	''' Backup/Restore and NV SEEM share the single FormSeemPtr instance. Whichever item creates the
	''' form fixes its mode through SetState: 1 here, 0 for NV SEEM. If NV SEEM is opened first and
	''' Backup/Restore is clicked later, the existing form is just restored or brought forward and
	''' stays in state 0. A maximized form matches neither branch, so nothing happens.
	''' </summary>
	Public Sub MenuBackupRestore_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuBackupRestore.Click
		Try
			If FormSeemPtr IsNot Nothing Then
				If FormSeemPtr.WindowState = System.Windows.Forms.FormWindowState.Minimized Then
					FormSeemPtr.WindowState = System.Windows.Forms.FormWindowState.Normal
				ElseIf FormSeemPtr.WindowState = System.Windows.Forms.FormWindowState.Normal Then
					FormSeemPtr.BringToFront()
				End If
			Else
				FormSeemPtr = New FormSeem()
				FormSeemPtr.MdiParent = Me
				FormSeemPtr.SetState(1)
				FormSeemPtr.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
				FormSeemPtr.Show()
			End If
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	Public Sub MenuNVSEEM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuNVSEEM.Click
		Try
			If FormSeemPtr IsNot Nothing Then
				If FormSeemPtr.WindowState = System.Windows.Forms.FormWindowState.Minimized Then
					FormSeemPtr.WindowState = System.Windows.Forms.FormWindowState.Normal
				ElseIf FormSeemPtr.WindowState = System.Windows.Forms.FormWindowState.Normal Then
					FormSeemPtr.BringToFront()
				End If
			Else
				FormSeemPtr = New FormSeem()
				FormSeemPtr.MdiParent = Me
				FormSeemPtr.SetState(0)
				FormSeemPtr.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
				FormSeemPtr.Show()
				' Unlike Backup/Restore, this path calls formSeem_Load directly after Show, and
				' only when the form is newly created.
				FormSeemPtr.formSeem_Load(FormSeemPtr, New System.EventArgs())
			End If
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	''' <summary>
	''' Keeps one script window in FormTestCommandScriptPtr and reuses it. When it already exists,
	''' it is restored if minimized or brought forward if normal.
	''' </summary>
	Public Sub MenuTestCommandScript_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuTestCommandScript.Click
		Try
			If FormTestCommandScriptPtr IsNot Nothing Then
				If FormTestCommandScriptPtr.WindowState = System.Windows.Forms.FormWindowState.Minimized Then
					FormTestCommandScriptPtr.WindowState = System.Windows.Forms.FormWindowState.Normal
				ElseIf FormTestCommandScriptPtr.WindowState = System.Windows.Forms.FormWindowState.Normal Then
					FormTestCommandScriptPtr.BringToFront()
				End If
			Else
				FormTestCommandScriptPtr = New FormTestCommandScript()
				FormTestCommandScriptPtr.MdiParent = Me
				FormTestCommandScriptPtr.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
				' Builds other than FullVersion call SetRadioCommVersion before the form is first
				' shown. This happens only on creation, not when an existing window is reused.
				If Compile <> CompileType.FullVersion Then
					SetRadioCommVersion()
				End If
				FormTestCommandScriptPtr.Show()
			End If
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	''' <summary>
	''' In modes other than RS232, the COM port is opened from the stored CommPort and BaudRate
	''' settings just for the DTR toggle and closed again afterwards. In RS232 mode, CommP2KPtr is
	''' used as it stands, without opening or closing. The result of each call goes to AnsGeneral
	''' and is not checked here.
	''' </summary>
	Public Sub MenuToggleOnOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuToggleOnOff.Click
		Try
			If CommMode <> CommModeType.RS232 Then
				CommPort = CInt(Val(GetSetting("RadioComm", "Settings", "CommPort", "")))
				BaudRate = CInt(Val(GetSetting("RadioComm", "Settings", "BaudRate", "")))

				AnsGeneral = CommP2KPtr.SetupComPort(CommPort, BaudRate)
			End If

			' The wait cursor is shown only around the DTR toggle.
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
			AnsGeneral = CommP2KPtr.ToggleDTRLine
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

			If CommMode <> CommModeType.RS232 Then
				AnsGeneral = CommP2KPtr.CloseComPort
			End If

		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	''' <summary>
	''' Opens the release notes through the shell's file association. A launch failure shows its own
	''' message and exits instead of going through ErrorHandler.
	''' </summary>
	Public Sub MenuReleaseNotes_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuReleaseNotes.Click
		Try
			Dim strNotesFullPath As String 
			strNotesFullPath = IO.Path.Combine(RCAppPath, "releasenotes.rtf")

			Try
				System.Diagnostics.Process.Start(strNotesFullPath)
			Catch exc As System.Exception
				MessageBox.Show("Error in opening RadioComm Release Notes.", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
				Exit Sub
			End Try

		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	''' <summary>
	''' Setting the default rate to 115200 also forces BaudRateP2K to 115200. This keeps the rule
	''' that the 19200 P2K choice is refused while the default is 115200, as the P2K 19200 handler
	''' enforces. The P2K check marks and setting are written only when the P2K rate actually
	''' changes.
	''' </summary>
	Public Sub MenuBaudRateDefault115200_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuBaudRateDefault115200.Click
		Try
			BaudRateDefault = 115200

			MenuBaudRateDefault19200.Checked = False
			MenuBaudRateDefault115200.Checked = True

			SaveSetting("RadioComm", "Settings", "BaudRateDefault", CStr(BaudRateDefault))

			If BaudRateP2K <> 115200 Then
				BaudRateP2K = 115200

				MenuBaudRateP2K19200.Checked = False
				MenuBaudRateP2K115200.Checked = True

				SaveSetting("RadioComm", "Settings", "BaudRateP2K", CStr(BaudRateP2K))
			End If

		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	''' <summary>
	''' Lowering the default to 19200 leaves BaudRateP2K as it was. The user can then pick 19200 for
	''' P2K separately.
	''' </summary>
	Public Sub MenuBaudRateDefault19200_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuBaudRateDefault19200.Click
		Try
			BaudRateDefault = 19200

			MenuBaudRateDefault19200.Checked = True
			MenuBaudRateDefault115200.Checked = False

			SaveSetting("RadioComm", "Settings", "BaudRateDefault", CStr(BaudRateDefault))

		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	''' <summary>
	''' Refused with a warning whenever the default rate is 115200. Otherwise the rate changes only
	''' if it is currently 115200, so clicking while it is already 19200 does nothing and shows no
	''' message.
	''' </summary>
	Public Sub MenuBaudRateP2K19200_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuBaudRateP2K19200.Click
		Try
			Dim StrResponse As String
			If BaudRateDefault = 115200 Then
                StrResponse = "The Default Radio Baud Rate is set to 115200.  In this condition, it is not possible to select 19200 for the desired baud rate for testing.  Settings will remain unchanged."
                IntResponse = CShort(MsgBox(StrResponse, MsgBoxStyle.Critical, "Warning!"))
            Else
                ' The notice tells the user that the new rate takes effect only after a phone
                ' reset and an AT+MODE command; nothing here touches the open port.
                If BaudRateP2K = 115200 Then         'Only if it has changed
                    BaudRateP2K = 19200

                    MenuBaudRateP2K19200.Checked = True
                    MenuBaudRateP2K115200.Checked = False

                    SaveSetting("RadioComm", "Settings", "BaudRateP2K", CStr(BaudRateP2K))

                    StrResponse = "Changing the Baud Rate selection will not immediately change the phone or COM  Port.  This change will take effect the next time you reset your phone and issue the AT+MODE command from one of the P2K mode tabs."
                    IntResponse = CShort(MsgBox(StrResponse, MsgBoxStyle.Critical, "Warning!"))
                End If
            End If
        Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	''' <summary>
	''' Unlike 19200, choosing 115200 for P2K is never blocked by the default rate. It acts only
	''' when the current value is 19200.
	''' </summary>
	Public Sub MenuBaudRateP2K115200_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuBaudRateP2K115200.Click
		Try
			If BaudRateP2K = 19200 Then         'Only if it has changed
				BaudRateP2K = 115200

				MenuBaudRateP2K19200.Checked = False
				MenuBaudRateP2K115200.Checked = True

				SaveSetting("RadioComm", "Settings", "BaudRateP2K", CStr(BaudRateP2K))

				Dim StrResponse As String = "Changing the Baud Rate selection will not immediately change the phone or COM  Port.  This change will take effect the next time you reset your phone and issue the AT+MODE command from one of the P2K mode tabs."
				IntResponse = CShort(MsgBox(StrResponse, MsgBoxStyle.Critical, "Warning!"))
			End If

		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	''' <summary>
	''' The QC pair flips between 38400 and 115200. Each handler acts only when the current value is
	''' the other rate, so clicking the option already selected changes nothing and shows no
	''' warning.
	''' </summary>
	Public Sub MenuBaudRateQC38400_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuBaudRateQC38400.Click
		Try
			If BaudRateQC = 115200 Then
				BaudRateQC = 38400

				MenuBaudRateQC38400.Checked = True
				MenuBaudRateQC115200.Checked = False

				SaveSetting("RadioComm", "Settings", "BaudRateQC", CStr(BaudRateQC))

				Dim StrResponse As String = "Changing the Baud Rate selection will not immediately change the phone or COM  Port.  This change will take effect the next time you reset your phone and issue the Diag Mode or PhoneT mode command."
				IntResponse = CShort(MsgBox(StrResponse, MsgBoxStyle.Critical, "Warning!"))
			End If

		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	''' <summary>
	''' Mirror of the 38400 handler: it checks for 38400, switches to 115200, updates both check
	''' marks, stores the setting and shows the same delayed-effect notice.
	''' </summary>
	Public Sub MenuBaudRateQC115200_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuBaudRateQC115200.Click
		Try
			If BaudRateQC = 38400 Then
				BaudRateQC = 115200

				MenuBaudRateQC38400.Checked = False
				MenuBaudRateQC115200.Checked = True

				SaveSetting("RadioComm", "Settings", "BaudRateQC", CStr(BaudRateQC))

				Dim StrResponse As String = "Changing the Baud Rate selection will not immediately change the phone or COM  Port.  This change will take effect the next time you reset your phone and issue the Diag Mode or PhoneT mode command."
				IntResponse = CShort(MsgBox(StrResponse, MsgBoxStyle.Critical, "Warning!"))
			End If

		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	''' <summary>
	''' Passes 0 for both the port and the rate to SetupCommPort. The meaning of those zeros is
	''' decided inside SetupCommPort.
	''' </summary>
	Public Sub MenuCloseCOM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuCloseCOM.Click
		Try
			SetupCommPort(0, 0)
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

	''' <summary>
	''' Sets zero command retries, clears the other three retry check marks so only one stays
	''' checked, and stores the value trimmed of Str's leading space. The status bar then reads "
	''' CR: 0 ".
	''' </summary>
	Public Sub MenuCmdRetries0_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuCmdRetries0.Click
		Try
			CmdRetries = 0
			MenuCmdRetries0.Checked = True
			MenuCmdRetries1.Checked = False
			MenuCmdRetries2.Checked = False
			MenuCmdRetries3.Checked = False

			SaveSetting("RadioComm", "Settings", "CommandRetries", Trim(Str(CmdRetries)))
			StatusBarCR.Text = " CR: " & CmdRetries & " "
		Catch ex As System.Exception
			ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub

End Class
