' Implements one-shot readings, output toggles and polling loops for a phone reached through
' Comm_QC.CommQC. Each Get handler sends one named command. If AnsQC reports success, it cuts a
' byte-swapped value out of the hex reply in HexOut and shows it; otherwise it blanks the box. Set
' handlers send a fixed argument and recolor or check controls only as the command's result
' allows. Poll handlers repeat a Get handler while a shared Boolean field stays True, and the
' matching OFF handler clears that field, which the loop notices only because it calls
' Application.DoEvents.
Option Strict Off
Option Explicit On

Partial Friend Class FormCDMA1X_PhoneT1
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each flag keeps one polling loop running. Only its start handler sets it; its stop handler
    ''' or closing the form clears it. It is read once per pass.
    ''' </summary>
    Public TxAGCPoll As Boolean
    Public IOffsetPoll As Boolean
    Public QOffsetPoll As Boolean
    Public RxAGCPoll As Boolean
    ''' <summary>
    ''' Guards the combined loop in cmdPollALL_Click. It is separate from the single-value flags, so
    ''' clearing it leaves any running single-value loop going, and clearing those leaves this one
    ''' going.
    ''' </summary>
    Public ALLPDMPoll As Boolean
    Public TxCompPoll As Boolean
    Public TRKLoPoll As Boolean
    Public RxCompPoll As Boolean

    ''' <summary>
    ''' Reads one PDM value with the argument 00000000. The value is characters 5 to 8 of HexOut
    ''' with its two bytes swapped: a reply starting 0000B80B hands the string 0BB8 to Hex2Dec. The
    ''' other PDM read handlers below copy this one and differ only in the leading byte of the
    ''' argument.
    ''' </summary>
    Private Sub cmdGetIOffset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetIOffset.Click
        Try
            Call Comm_QC.CommQC("PhoneT_GetPDM", AnsQC, "00000000", HexOut, True)

            ' AnsQC and HexOut are read as the call left them. On failure the box is cleared so an
            ' old number is not mistaken for a fresh reading.
            If AnsQC Then
                'retrieve new value
                txtGetIOffset.Text = Hex2Dec(Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2), False)
            Else
                txtGetIOffset.Text = ""
            End If

        Catch ex As Exception
            ' Errors are reported here and not rethrown, so a failed read inside any polling loop
            ' does not end that loop.
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
	
	''' <summary>
	''' Same steps as cmdGetIOffset_Click, with 01 as the leading byte of the argument.
	''' </summary>
	Private Sub cmdGetQOffset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetQOffset.Click
        Try
            Call Comm_QC.CommQC("PhoneT_GetPDM", AnsQC, "01000000", HexOut, True)

            If AnsQC Then
                'retrieve new value
                txtGetQOffset.Text = Hex2Dec(Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2), False)
            Else
                txtGetQOffset.Text = ""
            End If


        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
	End Sub
	
	Private Sub cmdGetRSSI_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetRSSI.Click
        Try
            ' Sends an empty argument. The value is the first two bytes of HexOut swapped, so a
            ' reply starting 3412 gives 1234.
            Call Comm_QC.CommQC("PhoneT_GetRSSI", AnsQC, "", HexOut, True)

            If AnsQC Then
                'retrieve new value
                txtGetRSSI.Text = CStr(Hex2Dec(Mid(HexOut, 3, 2) & Mid(HexOut, 1, 2), False))
            Else
                txtGetRSSI.Text = ""
            End If

        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
	End Sub
	
	Private Sub cmdGetRxAGC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetRxAGC.Click
        Try
            ' PDM read with 03 as the leading byte; the slicing matches cmdGetIOffset_Click.
            Call Comm_QC.CommQC("PhoneT_GetPDM", AnsQC, "03000000", HexOut, True)

            If AnsQC Then
                'retrieve new value
                txtGetRxAGC.Text = Hex2Dec(Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2), False)
            Else
                txtGetRxAGC.Text = ""
            End If


        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
	End Sub
	
	Private Sub cmdGetRxComp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetRxComp.Click
        Try
            ' PDM read with 06 as the leading byte; the slicing matches cmdGetIOffset_Click.
            Call Comm_QC.CommQC("PhoneT_GetPDM", AnsQC, "06000000", HexOut, True)

            If AnsQC Then
                'retrieve new value
                txtGetRxComp.Text = Hex2Dec(Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2), False)
            Else
                txtGetRxComp.Text = ""
            End If


        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
	End Sub
	
	''' <summary>
	''' Sends an empty argument and shows only the first byte of HexOut, with no swapping: a reply
	''' starting 01 passes 01 to Hex2Dec.
	''' </summary>
	Private Sub cmdGetSynthLockState_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetSynthLockState.Click
        Try
            Call Comm_QC.CommQC("PhoneT_GetSynthLockState", AnsQC, "", HexOut, True)

            If AnsQC Then
                'retrieve new value
                txtGetSynthLockState.Text = Hex2Dec(Mid(HexOut, 1, 2), False)
            Else
                txtGetSynthLockState.Text = ""
            End If

        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
	End Sub
	
	Private Sub cmdGetTRKLo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetTRKLo.Click
        Try
            ' PDM read with 04 as the leading byte; the slicing matches cmdGetIOffset_Click.
            Call Comm_QC.CommQC("PhoneT_GetPDM", AnsQC, "04000000", HexOut, True)

            If AnsQC Then
                'retrieve new value
                txtGetTRKLo.Text = Hex2Dec(Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2), False)
            Else
                txtGetTRKLo.Text = ""
            End If


        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
	End Sub
	
	Private Sub cmdGetTxAGC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetTxAGC.Click
        Try
            ' PDM read with 02 as the leading byte; the slicing matches cmdGetIOffset_Click.
            Call Comm_QC.CommQC("PhoneT_GetPDM", AnsQC, "02000000", HexOut, True)

            If AnsQC Then
                'retrieve new value
                txtGetTxAGC.Text = Hex2Dec(Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2), False)
            Else
                txtGetTxAGC.Text = ""
            End If


        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
	End Sub
	
	Private Sub cmdGetTxComp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGetTxComp.Click
        Try
            ' PDM read with 05 as the leading byte; the slicing matches cmdGetIOffset_Click.
            Call Comm_QC.CommQC("PhoneT_GetPDM", AnsQC, "05000000", HexOut, True)

            If AnsQC Then
                'retrieve new value
                txtGetTxComp.Text = Hex2Dec(Mid(HexOut, 7, 2) & Mid(HexOut, 5, 2), False)
            Else
                txtGetTxComp.Text = ""
            End If


        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
	End Sub
	
	Private Sub cmdInternalPath_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdInternalPath.Click
		Try
			
            ' Sends a fixed argument. On success only this button goes green. On failure all three
            ' path buttons are reset, so none shows as selected when the phone did not confirm the
            ' change.
            Call Comm_QC.CommQC("PhoneT_SetDVTOption", AnsQC, "B00400000000", "", True)
            If AnsQC = True Then
                cmdBoomPath.BackColor = ButtonColorOrig
                cmdExternalPath.BackColor = ButtonColorOrig
                cmdInternalPath.BackColor = ButtonColorGreen
            Else
                cmdBoomPath.BackColor = ButtonColorOrig
                cmdExternalPath.BackColor = ButtonColorOrig
                cmdInternalPath.BackColor = ButtonColorOrig
            End If
			
			
		Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
		End Try
	End Sub
	
	Private Sub cmdIOffsetClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdIOffsetClose.Click
        Try

            Call Comm_QC.CommQC("PhoneT_SetPDMClose", AnsQC, "00000000", "", True)
            If AnsQC = True Then
                optIOffsetClose.Checked = True
            End If

        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdLoadCagc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdLoadCagc.Click
        Try

            ' A FormCDMA1X_LoadCAGCPtr that is not Nothing is treated as an open form and reused
            ' instead of creating a second one. A maximized form matches neither branch and is
            ' left as it is.
            If Not FormCDMA1X_LoadCAGCPtr Is Nothing Then
                If FormCDMA1X_LoadCAGCPtr.WindowState = System.Windows.Forms.FormWindowState.Minimized Then
                    FormCDMA1X_LoadCAGCPtr.WindowState = System.Windows.Forms.FormWindowState.Normal
                ElseIf FormCDMA1X_LoadCAGCPtr.WindowState = System.Windows.Forms.FormWindowState.Normal Then
                    FormCDMA1X_LoadCAGCPtr.BringToFront()
                End If
            Else
                ' The new form becomes an MDI child of FormMDIMainPtr, and the pointer keeps it
                ' for later clicks.
                FormCDMA1X_LoadCAGCPtr = New FormCDMA1X_LoadCAGC
                FormCDMA1X_LoadCAGCPtr.MdiParent = FormMDIMainPtr
                FormCDMA1X_LoadCAGCPtr.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
                FormCDMA1X_LoadCAGCPtr.Show()
            End If

        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub
    Private Sub cmdPAOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPAOff.Click
        Try

            Call Comm_QC.CommQC("PhoneT_SetPAOff", AnsQC, "", "", True)

            ' Success colors Off green and On plain. Failure resets both, so neither button claims
            ' the PA state.
            If AnsQC Then
                cmdPAOn.BackColor = ButtonColorOrig
                cmdPAOff.BackColor = ButtonColorGreen
            Else
                cmdPAOn.BackColor = ButtonColorOrig
                cmdPAOff.BackColor = ButtonColorOrig
            End If

        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdPAOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPAOn.Click
        Try

            Call Comm_QC.CommQC("PhoneT_SetPAOn", AnsQC, "", "", True)

            ' Mirror of cmdPAOff_Click: success marks On green, and failure leaves both buttons
            ' plain.
            If AnsQC Then
                cmdPAOn.BackColor = ButtonColorGreen
                cmdPAOff.BackColor = ButtonColorOrig
            Else
                cmdPAOn.BackColor = ButtonColorOrig
                cmdPAOff.BackColor = ButtonColorOrig
            End If

        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the UI thread until ALLPDMPoll is cleared. Each pass reads the seven PDM values in a
    ''' fixed order with a Wait_Monitor(0.01) pause after each read. Each read catches its own
    ''' errors, so a failed read blanks one box and the pass continues.
    ''' </summary>
    Private Sub cmdPollALL_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPollALL.Click
        Try
            ALLPDMPoll = True

            While (ALLPDMPoll = True)
                Call cmdGetIOffset_Click(cmdGetIOffset, New System.EventArgs())
                Call General.Wait_Monitor(0.01)
                Call cmdGetQOffset_Click(cmdGetQOffset, New System.EventArgs())
                Call General.Wait_Monitor(0.01)
                Call cmdGetTxAGC_Click(cmdGetTxAGC, New System.EventArgs())
                Call General.Wait_Monitor(0.01)
                Call cmdGetRxAGC_Click(cmdGetRxAGC, New System.EventArgs())
                Call General.Wait_Monitor(0.01)
                Call cmdGetTRKLo_Click(cmdGetTRKLo, New System.EventArgs())
                Call General.Wait_Monitor(0.01)
                Call cmdGetTxComp_Click(cmdGetTxComp, New System.EventArgs())
                Call General.Wait_Monitor(0.01)
                Call cmdGetRxComp_Click(cmdGetRxComp, New System.EventArgs())
                Call General.Wait_Monitor(0.01)
                ' This is the only DoEvents in the pass. A click on cmdPollALLOFF is dispatched
                ' here, clears the flag, and the While test then ends the loop. Without this call
                ' the loop could not see the stop click unless Wait_Monitor processes messages
                ' itself.
                System.Windows.Forms.Application.DoEvents()
            End While

        Catch ex As Exception
            ' An exception outside the read handlers ends the loop here but leaves ALLPDMPoll
            ' True.
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Only clears the flag. The running loop finishes its current pass and exits at its next While
    ''' test.
    ''' </summary>
    Private Sub cmdPollALLOFF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPollALLOFF.Click
        Try
            ALLPDMPoll = False
        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Single-value loop: each pass does one read, one pause, then DoEvents. A second click on this
    ''' button while the loop runs is dispatched by DoEvents and starts a nested loop on the same
    ''' flag. One OFF click then ends both, the inner one first.
    ''' </summary>
    Private Sub cmdPollIOffset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPollIOffset.Click
        Try
            IOffsetPoll = True

            While (IOffsetPoll = True)
                Call cmdGetIOffset_Click(cmdGetIOffset, New System.EventArgs())
                Call General.Wait_Monitor(0.01)
                ' Lets cmdPollIOffsetOFF_Click run and clear IOffsetPoll. It also lets other
                ' handlers, including other poll loops, start inside this one, and a loop started
                ' that way must end before this one resumes.
                System.Windows.Forms.Application.DoEvents()
            End While
        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Clearing the flag takes effect at the loop's next While test, after the current read and
    ''' pause.
    ''' </summary>
    Private Sub cmdPollIOffsetOFF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPollIOffsetOFF.Click
        Try
            IOffsetPoll = False
        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Same loop shape as cmdPollIOffset_Click, driven by QOffsetPoll and cmdGetQOffset_Click.
    ''' </summary>
    Private Sub cmdPollQOffset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPollQOffset.Click
        Try
            QOffsetPoll = True

            While (QOffsetPoll = True)

                Call cmdGetQOffset_Click(cmdGetQOffset, New System.EventArgs())
                Call General.Wait_Monitor(0.01)
                System.Windows.Forms.Application.DoEvents()
            End While
        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Ends the Q offset loop at its next While test.
    ''' </summary>
    Private Sub cmdPollQOffsetOFF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPollQOffsetOFF.Click
        Try
            QOffsetPoll = False
        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Same loop shape as cmdPollIOffset_Click, driven by RxAGCPoll and cmdGetRxAGC_Click.
    ''' </summary>
    Private Sub cmdPollRxAGC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPollRxAGC.Click
        Try
            RxAGCPoll = True

            While (RxAGCPoll = True)

                Call cmdGetRxAGC_Click(cmdGetRxAGC, New System.EventArgs())
                Call General.Wait_Monitor(0.01)
                System.Windows.Forms.Application.DoEvents()
            End While
        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Ends the Rx AGC loop at its next While test.
    ''' </summary>
    Private Sub cmdPollRxAGCOFF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPollRxAGCOFF.Click
        Try
            RxAGCPoll = False
        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Same loop shape as cmdPollIOffset_Click, driven by RxCompPoll and cmdGetRxComp_Click.
    ''' </summary>
    Private Sub cmdPollRxComp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPollRxComp.Click
        Try
            RxCompPoll = True

            While (RxCompPoll = True)

                Call cmdGetRxComp_Click(cmdGetRxComp, New System.EventArgs())
                Call General.Wait_Monitor(0.01)
                System.Windows.Forms.Application.DoEvents()
            End While
        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Ends the Rx comp loop at its next While test.
    ''' </summary>
    Private Sub cmdPollRxCompOFF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPollRxCompOFF.Click
        Try
            RxCompPoll = False
        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Same loop shape as cmdPollIOffset_Click, driven by TRKLoPoll and cmdGetTRKLo_Click.
    ''' </summary>
    Private Sub cmdPollTRKLo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPollTRKLo.Click
        Try
            TRKLoPoll = True

            While (TRKLoPoll = True)

                Call cmdGetTRKLo_Click(cmdGetTRKLo, New System.EventArgs())
                Call General.Wait_Monitor(0.01)
                System.Windows.Forms.Application.DoEvents()
            End While
        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Ends the TRK Lo loop at its next While test.
    ''' </summary>
    Private Sub cmdPollTRKLoOFF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPollTRKLoOFF.Click
        Try
            TRKLoPoll = False
        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Same loop shape as cmdPollIOffset_Click, driven by TxAGCPoll and cmdGetTxAGC_Click.
    ''' </summary>
    Private Sub cmdPollTxAGC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPollTxAGC.Click
        Try
            TxAGCPoll = True

            While (TxAGCPoll = True)

                Call cmdGetTxAGC_Click(cmdGetTxAGC, New System.EventArgs())
                Call General.Wait_Monitor(0.01)
                System.Windows.Forms.Application.DoEvents()
            End While
        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Ends the Tx AGC loop at its next While test.
    ''' </summary>
    Private Sub cmdPollTxAGCOFF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPollTxAGCOFF.Click
        Try
            TxAGCPoll = False
        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Same loop shape as cmdPollIOffset_Click, driven by TxCompPoll and cmdGetTxComp_Click.
    ''' </summary>
    Private Sub cmdPollTxComp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPollTxComp.Click
        Try
            TxCompPoll = True

            While (TxCompPoll = True)

                Call cmdGetTxComp_Click(cmdGetTxComp, New System.EventArgs())
                Call General.Wait_Monitor(0.01)
                System.Windows.Forms.Application.DoEvents()
            End While
        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Ends the Tx comp loop at its next While test.
    ''' </summary>
    Private Sub cmdPollTxCompOFF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPollTxCompOFF.Click
        Try
            TxCompPoll = False
        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same leading byte, 01, as the Q offset read. The radio button changes only on
    ''' success.
    ''' </summary>
    Private Sub cmdQOffsetClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdQOffsetClose.Click
        Try

            Call Comm_QC.CommQC("PhoneT_SetPDMClose", AnsQC, "01000000", "", True)
            If AnsQC = True Then
                optQOffsetClose.Checked = True
            End If

        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    Private Sub cmdRingerOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRingerOff.Click
        Try

            ' The argument differs from the one in cmdRingerOn_Click only in its first byte, 00
            ' here and 01 there. Success marks Off green; failure resets both buttons.
            Call Comm_QC.CommQC("PhoneT_SetRinger", AnsQC, "00000000FFFF00000000000000000000", "", True)
            If AnsQC = True Then
                cmdRingerOn.BackColor = ButtonColorOrig
                cmdRingerOff.BackColor = ButtonColorGreen
            Else
                cmdRingerOn.BackColor = ButtonColorOrig
                cmdRingerOff.BackColor = ButtonColorOrig
            End If

        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try


    End Sub
    Private Sub cmdRingerOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRingerOn.Click
        Try

            ' Success marks On green and Off plain; failure leaves both plain, so neither claims
            ' the ringer state.
            Call Comm_QC.CommQC("PhoneT_SetRinger", AnsQC, "01000000FFFF00000000000000000000", "", True)
            If AnsQC = True Then
                cmdRingerOn.BackColor = ButtonColorGreen
                cmdRingerOff.BackColor = ButtonColorOrig
            Else
                cmdRingerOn.BackColor = ButtonColorOrig
                cmdRingerOff.BackColor = ButtonColorOrig
            End If


        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try


    End Sub

    ''' <summary>
    ''' Uses the same leading byte, 03, as the Rx AGC read. The radio button changes only on
    ''' success.
    ''' </summary>
    Private Sub cmdRxAGCClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRxAGCClose.Click
        Try

            Call Comm_QC.CommQC("PhoneT_SetPDMClose", AnsQC, "03000000", "", True)
            If AnsQC = True Then
                optRxAGCClose.Checked = True
            End If

        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same leading byte, 06, as the Rx comp read. The radio button changes only on
    ''' success.
    ''' </summary>
    Private Sub cmdRxCompClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRxCompClose.Click
        Try

            Call Comm_QC.CommQC("PhoneT_SetPDMClose", AnsQC, "06000000", "", True)
            If AnsQC = True Then
                optRxCompClose.Checked = True
            End If

        Catch ex As Exception
            Call General.ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
