' Click handlers set test lines on a connected unit. Each one sends two CommP2K requests in a
' fixed order, both with "GPIO_TEST" as the first argument, an empty fourth argument,
' FunctionalMode True and the shared AnsP2K. It then marks the pressed button green and resets its
' partner to ButtonColorOrig. Paired High and Low handlers send the same first code and differ
' only in the second. The option handlers reshape the form: optGSM and optTriplets relabel, show
' and move the test buttons, while the GPRS options enable or disable their input fields. Every
' handler passes exceptions to ErrorHandler.
Option Strict Off
Option Explicit On

Partial Friend Class FormGSM_Tests
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The code pair depends on the mode option. With optGSM checked it sends one pair, and
    ''' otherwise it sends the other. The buttons are recoloured the same way in both cases.
    ''' </summary>
    Private Sub cmdURILow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdURILow.Click
        Try


            Dim strGPIO As String
            Dim code As String
            Dim ARG As String
            Dim FunctionalMode As Boolean


            If optGSM.Checked = True Then
                strGPIO = "GPIO_TEST"
                code = "0200020000000100"
                ARG = ""
                FunctionalMode = True
                ' For this first request, strGPIO holds "GPIO_TEST" and ARG is empty.
                CommP2K(strGPIO, AnsP2K, code, ARG, FunctionalMode)
                ARG = "GPIO_TEST"
                code = "0100020000000000"
                strGPIO = ""
                FunctionalMode = True
                ' The two variables swap roles here, but the values reaching CommP2K keep the same
                ' positions as in the first call: "GPIO_TEST" first and an empty string fourth.
                CommP2K(ARG, AnsP2K, code, strGPIO, FunctionalMode)

            Else
                ARG = "GPIO_TEST"
                code = "0204040000000100"
                strGPIO = ""
                FunctionalMode = True
                CommP2K(ARG, AnsP2K, code, strGPIO, FunctionalMode)
                ARG = "GPIO_TEST"
                code = "0104040000000000"
                strGPIO = ""
                FunctionalMode = True
                CommP2K(ARG, AnsP2K, code, strGPIO, FunctionalMode)
            End If

            ' Colours change only after both requests return without an exception. If CommP2K
            ' throws, the Catch skips these lines and both buttons keep their previous colours.
            cmdURILow.BackColor = ButtonColorGreen
            cmdURIHigh.BackColor = ButtonColorOrig


        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try




    End Sub

    ''' <summary>
    ''' The first request is identical to the one in cmdURTS1Low_Click. Only the second code
    ''' differs, so that code alone tells the two buttons' effects apart.
    ''' </summary>
    Private Sub cmdURTS1High_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdURTS1High.Click
        Try

            Dim strGPIO As String
            Dim code As String
            Dim ARG As String
            Dim FunctionalMode As Boolean

            strGPIO = "GPIO_TEST"
            code = "0204000100000100"
            ARG = ""
            FunctionalMode = True
            CommP2K(strGPIO, AnsP2K, code, ARG, FunctionalMode)
            ARG = "GPIO_TEST"
            code = "0104000100010000"
            strGPIO = ""
            FunctionalMode = True
            CommP2K(ARG, AnsP2K, code, strGPIO, FunctionalMode)

            cmdURTS1High.BackColor = ButtonColorGreen
            cmdURTS1Low.BackColor = ButtonColorOrig


        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try




    End Sub

    ''' <summary>
    ''' Same first request as the High handler. The second code differs, and the colour assignment
    ''' is the mirror of the High handler's.
    ''' </summary>
    Private Sub cmdURTS1Low_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdURTS1Low.Click
        Try
            Dim strGPIO As String
            Dim code As String
            Dim ARG As String
            Dim FunctionalMode As Boolean

            strGPIO = "GPIO_TEST"
            code = "0204000100000100"
            ARG = ""
            FunctionalMode = True
            CommP2K(strGPIO, AnsP2K, code, ARG, FunctionalMode)
            ARG = "GPIO_TEST"
            code = "0104000100000000"
            strGPIO = ""
            FunctionalMode = True
            CommP2K(ARG, AnsP2K, code, strGPIO, FunctionalMode)

            cmdURTS1High.BackColor = ButtonColorOrig
            cmdURTS1Low.BackColor = ButtonColorGreen

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' This pair follows the URTS1 pattern with its own first code. The High and Low handlers again
    ''' differ only in the second request.
    ''' </summary>
    Private Sub cmdURTS2High_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdURTS2High.Click
        Try
            Dim strGPIO As String
            Dim code As String
            Dim ARG As String
            Dim FunctionalMode As Boolean

            strGPIO = "GPIO_TEST"
            code = "0201000800000100"
            ARG = ""
            FunctionalMode = True
            CommP2K(strGPIO, AnsP2K, code, ARG, FunctionalMode)
            ARG = "GPIO_TEST"
            code = "0101000800080000"
            strGPIO = ""
            FunctionalMode = True
            CommP2K(ARG, AnsP2K, code, strGPIO, FunctionalMode)

            cmdURTS2High.BackColor = ButtonColorGreen
            cmdURTS2Low.BackColor = ButtonColorOrig


        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same first request as cmdURTS2High_Click. Only the second code and the button colouring are
    ''' swapped.
    ''' </summary>
    Private Sub cmdURTS2Low_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdURTS2Low.Click
        Try
            Dim strGPIO As String
            Dim code As String
            Dim ARG As String
            Dim FunctionalMode As Boolean

            strGPIO = "GPIO_TEST"
            code = "0201000800000100"
            ARG = ""
            FunctionalMode = True
            CommP2K(strGPIO, AnsP2K, code, ARG, FunctionalMode)
            ARG = "GPIO_TEST"
            code = "0101000800000000"
            strGPIO = ""
            FunctionalMode = True
            CommP2K(ARG, AnsP2K, code, strGPIO, FunctionalMode)

            cmdURTS2Low.BackColor = ButtonColorGreen
            cmdURTS2High.BackColor = ButtonColorOrig

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' This pair repeats the two-request pattern with its own first code, shared by both cmdURXD2
    ''' handlers.
    ''' </summary>
    Private Sub cmdURXD2High_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdURXD2High.Click
        Try
            Dim strGPIO As String
            Dim code As String
            Dim ARG As String
            Dim FunctionalMode As Boolean

            strGPIO = "GPIO_TEST"
            code = "0201000200000100"
            ARG = ""
            FunctionalMode = True
            CommP2K(strGPIO, AnsP2K, code, ARG, FunctionalMode)
            ARG = "GPIO_TEST"
            code = "0101000200020000"
            strGPIO = ""
            FunctionalMode = True
            CommP2K(ARG, AnsP2K, code, strGPIO, FunctionalMode)

            cmdURXD2High.BackColor = ButtonColorGreen
            cmdURXD2Low.BackColor = ButtonColorOrig

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Mirror of cmdURXD2High_Click. Identical first request, different second code, opposite
    ''' colouring.
    ''' </summary>
    Private Sub cmdURXD2Low_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdURXD2Low.Click
        Try
            Dim strGPIO As String
            Dim code As String
            Dim ARG As String
            Dim FunctionalMode As Boolean


            strGPIO = "GPIO_TEST"
            code = "0201000200000100"
            ARG = ""
            FunctionalMode = True
            CommP2K(strGPIO, AnsP2K, code, ARG, FunctionalMode)
            ARG = "GPIO_TEST"
            code = "0101000200000000"
            strGPIO = ""
            FunctionalMode = True
            CommP2K(ARG, AnsP2K, code, strGPIO, FunctionalMode)

            cmdURXD2Low.BackColor = ButtonColorGreen
            cmdURXD2High.BackColor = ButtonColorOrig

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The two-request pattern again. The extra blank lines do not change the order: "GPIO_TEST" is
    ''' still first and the empty string fourth in both calls.
    ''' </summary>
    Private Sub cmdUTXD2High_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUTXD2High.Click
        Try
            Dim strGPIO As String
            Dim code As String
            Dim ARG As String
            Dim FunctionalMode As Boolean


            strGPIO = "GPIO_TEST"
            code = "0201000100000100"

            ARG = ""
            FunctionalMode = True
            CommP2K(strGPIO, AnsP2K, code, ARG, FunctionalMode)


            ARG = "GPIO_TEST"
            code = "0101000100010000"

            strGPIO = ""

            FunctionalMode = True

            CommP2K(ARG, AnsP2K, code, strGPIO, FunctionalMode)

            cmdUTXD2High.BackColor = ButtonColorGreen
            cmdUTXD2Low.BackColor = ButtonColorOrig


        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Mirror of cmdUTXD2High_Click. It differs only in the second code and in which button turns
    ''' green.
    ''' </summary>
    Private Sub cmdUTXD2Low_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUTXD2Low.Click
        Try
            Dim strGPIO As String
            Dim code As String
            Dim ARG As String
            Dim FunctionalMode As Boolean

            strGPIO = "GPIO_TEST"
            code = "0201000100000100"
            ARG = ""
            FunctionalMode = True
            CommP2K(strGPIO, AnsP2K, code, ARG, FunctionalMode)
            ARG = "GPIO_TEST"
            code = "0101000100000000"
            strGPIO = ""
            FunctionalMode = True
            CommP2K(ARG, AnsP2K, code, strGPIO, FunctionalMode)

            cmdUTXD2Low.BackColor = ButtonColorGreen
            cmdUTXD2High.BackColor = ButtonColorOrig

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for the VSIMEN pair. Both handlers share this first code.
    ''' </summary>
    Private Sub cmdVSIMENHigh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVSIMENHigh.Click
        Try
            Dim strGPIO As String
            Dim code As String
            Dim ARG As String
            Dim FunctionalMode As Boolean

            strGPIO = "GPIO_TEST"
            code = "0201400000000100"
            ARG = ""
            FunctionalMode = True
            CommP2K(strGPIO, AnsP2K, code, ARG, FunctionalMode)
            ARG = "GPIO_TEST"
            code = "0101400040000000"
            strGPIO = ""
            FunctionalMode = True
            CommP2K(ARG, AnsP2K, code, strGPIO, FunctionalMode)

            cmdVSIMENHigh.BackColor = ButtonColorGreen
            cmdVSIMENLow.BackColor = ButtonColorOrig


        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of cmdVSIMENHigh_Click. The second code differs and the colours are swapped.
    ''' </summary>
    Private Sub cmdVSIMENLow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVSIMENLow.Click
        Try
            Dim strGPIO As String
            Dim code As String
            Dim ARG As String
            Dim FunctionalMode As Boolean

            strGPIO = "GPIO_TEST"
            code = "0201400000000100"
            ARG = ""
            FunctionalMode = True
            CommP2K(strGPIO, AnsP2K, code, ARG, FunctionalMode)
            ARG = "GPIO_TEST"
            code = "0101400000000000"
            strGPIO = ""
            FunctionalMode = True
            CommP2K(ARG, AnsP2K, code, strGPIO, FunctionalMode)

            cmdVSIMENLow.BackColor = ButtonColorGreen
            cmdVSIMENHigh.BackColor = ButtonColorOrig

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same layout that optTriplets_CheckedChanged sets, so the form opens with Opt
    ''' labels, the audio buttons hidden and the URTS1 buttons shown.
    ''' </summary>
    Sub formGSM_TESTS_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try

            cmdINT4High.Text = "Opt 1 High"
            cmdINT4Low.Text = "Opt 1 Low"
            cmdINT5High.Text = "Opt 2 High"
            cmdINT5Low.Text = "Opt 2 Low"

            cmdAudioInHigh.Visible = False
            cmdAudioInLow.Visible = False
            cmdURTS1High.Visible = True
            cmdURTS1Low.Visible = True
            ' The Triplets layout places the URTS1 buttons at 208. The GSM layout moves them to
            ' 227 while they are hidden.
            cmdURTS1High.Top = 208
            cmdURTS1Low.Top = 208
            frmCEBUS.Height = 235
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub


    Private Sub optGSM_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGSM.CheckedChanged
        Try
            'The load event triggers this event.  At this point in the load
            'procedure, if I gotoany code in this event, all the variables
            'are out of scope (not set yet!) and the ErrorHandler says
            '"The object has been deleted.
            If FormGSM_TestsPtr Is Nothing Then Exit Sub

            ' eventSender is typed Object, and with Option Strict Off .Checked is resolved at run
            ' time. A sender without that property throws into the Catch. CheckedChanged also
            ' fires for the option being cleared, and this test skips that case, so only the newly
            ' checked option applies its layout.
            If eventSender.Checked Then

                cmdINT4High.Text = "INT 4 High"
                cmdINT4Low.Text = "INT 4 Low"
                cmdINT5High.Text = "INT 5 High"
                cmdINT5Low.Text = "INT 5 Low"
                cmdAudioInHigh.Visible = True
                cmdAudioInLow.Visible = True
                cmdURTS1High.Visible = False
                cmdURTS1Low.Visible = False
                ' The buttons are moved while hidden. The Triplets handler and Load put them back
                ' at 208.
                cmdURTS1High.Top = 227
                cmdURTS1Low.Top = 227
                ' frmCEBUS.Height is 235 in all three layouts, so switching modes never resizes
                ' the frame.
                frmCEBUS.Height = 235
            End If





        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub optTriplets_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optTriplets.CheckedChanged
        Try
            'The load event triggers this event.  At this point in the load
            'procedure, if I gotoany code in this event, all the variables
            'are out of scope (not set yet!) and the ErrorHandler says
            '"The object has been deleted.
            If FormGSM_TestsPtr Is Nothing Then Exit Sub

            ' These values match formGSM_TESTS_Load exactly. Any change to the Triplets layout has
            ' to be made in both places to keep the opening state consistent.
            If eventSender.Checked Then

                cmdINT4High.Text = "Opt 1 High"
                cmdINT4Low.Text = "Opt 1 Low"
                cmdINT5High.Text = "Opt 2 High"
                cmdINT5Low.Text = "Opt 2 Low"
                cmdAudioInHigh.Visible = False
                cmdAudioInLow.Visible = False
                cmdURTS1High.Visible = True
                cmdURTS1Low.Visible = True
                cmdURTS1High.Top = 208
                cmdURTS1Low.Top = 208
                frmCEBUS.Height = 235
            End If





        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same early-exit guard as the mode options, so nothing runs before FormGSM_TestsPtr is set.
    ''' </summary>
    Private Sub optGPRSNone_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGPRSNone.CheckedChanged
        Try
            If FormGSM_TestsPtr Is Nothing Then
                Exit Sub
            End If

            ' Only the option becoming checked acts. The boxes are emptied as well as disabled, so
            ' no stale values remain.
            If eventSender.Checked Then
                lblGPRSUl.Enabled = False
                lblGPRSAccType.Enabled = False
                txtGPRSUplinkType.Enabled = False
                txtGPRSAccessType.Enabled = False
                txtGPRSUplinkType.Text = ""
                txtGPRSAccessType.Text = ""
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub optGPRSUplnkAcc_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optGPRSUplnkAcc.CheckedChanged
        Try
            If FormGSM_TestsPtr Is Nothing Then
                Exit Sub
            End If

            ' Checked is read late-bound from the Object sender, as in the mode handlers.
            If eventSender.Checked Then
                lblGPRSUl.Enabled = True
                lblGPRSAccType.Enabled = True
                txtGPRSUplinkType.Enabled = True
                txtGPRSAccessType.Enabled = True
                ' Each time this option becomes checked, both boxes are refilled with eight zeros,
                ' overwriting anything typed earlier.
                txtGPRSUplinkType.Text = "00000000"
                txtGPRSAccessType.Text = "00000000"
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub


    ''' <summary>
    ''' Disables the coding-scheme list label and all eight label and up-down pairs, 0 through 7,
    ''' when this option becomes checked.
    ''' </summary>
    Private Sub optGPRSNoUplinkMultislot_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optGPRSNoUplinkMultislot.CheckedChanged
        Try
            If FormGSM_TestsPtr Is Nothing Then
                Exit Sub
            End If

            If sender.Checked Then
                lblCodingSchemeList.Enabled = False
                lblCSTN0.Enabled = False
                updnCSTN0.Enabled = False
                lblCSTN1.Enabled = False
                updnCSTN1.Enabled = False
                lblCSTN2.Enabled = False
                updnCSTN2.Enabled = False
                lblCSTN3.Enabled = False
                updnCSTN3.Enabled = False
                lblCSTN4.Enabled = False
                updnCSTN4.Enabled = False
                lblCSTN5.Enabled = False
                updnCSTN5.Enabled = False
                lblCSTN6.Enabled = False
                updnCSTN6.Enabled = False
                lblCSTN7.Enabled = False
                updnCSTN7.Enabled = False
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Re-enables the same eight pairs. Unlike the GPRS text boxes, the up-down values are not
    ''' reset, so earlier settings survive toggling between the two options.
    ''' </summary>
    Private Sub optGPRSUplinkMultislot_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optGPRSUplinkMultislot.CheckedChanged
        Try
            If FormGSM_TestsPtr Is Nothing Then
                Exit Sub
            End If

            If sender.Checked Then
                lblCodingSchemeList.Enabled = True
                lblCSTN0.Enabled = True
                updnCSTN0.Enabled = True
                lblCSTN1.Enabled = True
                updnCSTN1.Enabled = True
                lblCSTN2.Enabled = True
                updnCSTN2.Enabled = True
                lblCSTN3.Enabled = True
                updnCSTN3.Enabled = True
                lblCSTN4.Enabled = True
                updnCSTN4.Enabled = True
                lblCSTN5.Enabled = True
                updnCSTN5.Enabled = True
                lblCSTN6.Enabled = True
                updnCSTN6.Enabled = True
                lblCSTN7.Enabled = True
                updnCSTN7.Enabled = True
            End If
        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub


End Class
