' Sets individual test lines on a connected unit high or low from button clicks, using pairs of
' GPIO_TEST commands sent through Comm_P2K.CommP2K. Each handler sends a first string that starts
' with 02 and ends with 0100, then a second string that starts with 01. Within each call pair,
' digits 3 to 8 are the same in both strings. The High and Low handlers for a line send the same
' first string and differ only in the second. Some handlers pick their strings by optGSM.Checked,
' and every call passes the shared AnsP2K field; the button colors change only after both calls
' return.
Option Strict Off
Option Explicit On
Partial Friend Class FormGSM_Tests
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Drives the INT5 line low; there is no fixed pin, because the strings depend on optGSM. The
    ''' GSM branch repeats 000080 in digits 3 to 8 of both strings, and the other branch repeats
    ''' 001000.
    ''' </summary>
    Private Sub cmdINT5Low_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdINT5Low.Click

        ' Both calls and the color change sit in one Try, so an exception from the first call also
        ' stops the second string from being sent.
        Try

            ' optGSM.Checked is read on each click, so changing the option between clicks changes
            ' which string pair the next click sends.
            If optGSM.Checked Then
                'OUT P2.7 (SWITCH VIBRA_ON LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0200008000000100", "", True)
                'IN P2.7 (VIBRA_ON LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0100008000000000", "", True)
            Else
                'OUT GPIO31 (SWITCH VIBRA_ON LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0200100000000100", "", True)
                'IN GPIO31 (VIBRA_ON LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0100100000000000", "", True)

            End If

            ' The colors are set only after both CommP2K calls return without throwing, so a green
            ' button means the full command pair went out for that level.
            cmdINT5Low.BackColor = ButtonColorGreen
            ' Resetting the partner button means the green one of the pair shows the level that
            ' was applied last.
            cmdINT5High.BackColor = ButtonColorOrig

        Catch ex As Exception
            ' ErrorHandler gets an empty string and two Nothing arguments, so the exception is the
            ' only specific detail passed on. The button colors keep their previous state.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Sets VBATT_SIM high with no optGSM branch, so both modes send the same strings. The level
    ''' string 0101800080000000 repeats the group 8000 in digits 9 to 12. The Low handler puts 0000
    ''' there instead.
    ''' </summary>
    Private Sub cmdSIMPD1High_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSIMPD1High.Click

        ' The first string, 0201800000000100, is the same one cmdSIMPD1Low sends, so either click
        ' repeats this step before sending its level string.
        Try


            'OUT P2.1 (FOR PULL UP SWITCH VBATT_SIM LOW)
            Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0201800000000100", "", True)
            'IN P2.1 (VBATT_SIM HIGH)
            Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0101800080000000", "", True)

            ' This button turns green only after the high level string has been sent.
            cmdSIMPD1High.BackColor = ButtonColorGreen
            cmdSIMPD1Low.BackColor = ButtonColorOrig

        Catch ex As Exception
            ' The same catch-all pattern as the other handlers: nothing is retried, and the colors
            ' stay as they were.
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' The Low counterpart of cmdSIMPD1High: its second string, 0101800000000000, has 0000 where
    ''' the high version repeats 8000.
    ''' </summary>
    Private Sub cmdSIMPD1Low_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSIMPD1Low.Click


        Try

            'OUT P2.1 (FOR PULL UP SWITCH VBATT_SIM LOW)
            Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0201800000000100", "", True)
            'IN P2.1 (VBATT_SIM LOW)
            Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0101800000000000", "", True)

            ' Green here, with the original color on cmdSIMPD1High, records low as the last
            ' VBATT_SIM level applied.
            cmdSIMPD1Low.BackColor = ButtonColorGreen
            cmdSIMPD1High.BackColor = ButtonColorOrig

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Sets the line on P4.1/GPIO51 high in both modes. The level string 0104000100010000 repeats
    ''' the group 0001 in digits 9 to 12, and the low version has 0000 there.
    ''' </summary>
    Private Sub cmdSPICS6High_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSPICS6High.Click

        ' The setup string 0204000100000100 is shared with cmdSPICS6Low. The existing comment on
        ' the second call is the only difference in meaning between the two handlers.
        Try

            'OUT P4.1/GPIO51 (SWITCH SIM_IO HIGH)
            Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0204000100000100", "", True)
            'IN P4.1/GPIO51 (SIM_IO HIGH)
            Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0104000100010000", "", True)

            ' Marks high as the applied level for this line and clears the low button.
            cmdSPICS6High.BackColor = ButtonColorGreen
            cmdSPICS6Low.BackColor = ButtonColorOrig

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try


    End Sub

    ''' <summary>
    ''' Sends the same setup string as cmdSPICS6High, followed by 0104000100000000, in which the
    ''' group after 0001 is 0000.
    ''' </summary>
    Private Sub cmdSPICS6Low_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSPICS6Low.Click

        Try

            'OUT P4.1/GPIO51 (SWITCH SIM_IO HIGH)
            Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0204000100000100", "", True)
            'IN P4.1/GPIO51 (SIM_IO LOW)
            Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0104000100000000", "", True)

            cmdSPICS6Low.BackColor = ButtonColorGreen
            cmdSPICS6High.BackColor = ButtonColorOrig

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Sets the line on P4.2/GPIO52 high. This follows the SPICS6 pattern, but the group is 0002,
    ''' so the level string is 0104000200020000.
    ''' </summary>
    Private Sub cmdSPICS7High_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSPICS7High.Click

        Try

            'OUT P4.2/GPIO52 (SWITCH SIM_CLK HIGH)
            Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0204000200000100", "", True)
            'IN P4.2/GPIO52 (SIM_CLK HIGH)
            Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0104000200020000", "", True)

            ' Colors change only after both calls succeed, the same as the other pairs.
            cmdSPICS7High.BackColor = ButtonColorGreen
            cmdSPICS7Low.BackColor = ButtonColorOrig

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' The Low variant for P4.2/GPIO52: the same setup string, then 0104000200000000.
    ''' </summary>
    Private Sub cmdSPICS7Low_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSPICS7Low.Click

        Try

            'OUT P4.2/GPIO52 (SWITCH SIM_CLK HIGH)
            Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0204000200000100", "", True)
            'IN P4.2/GPIO52 (SIM_CLK LOW)
            Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0104000200000000", "", True)

            cmdSPICS7Low.BackColor = ButtonColorGreen
            cmdSPICS7High.BackColor = ButtonColorOrig

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Sets the line on P4.3/GPIO53 high with the group 0004. The level string 0104000400040000
    ''' repeats that group, and there is no optGSM branch.
    ''' </summary>
    Private Sub cmdSPICS8High_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSPICS8High.Click

        Try

            'OUT P4.3/GPIO53 (SWITCH SIM_RST HIGH)
            Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0204000400000100", "", True)
            'IN P4.3/GPIO53 (SIM_RST HIGH)
            Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0104000400040000", "", True)

            cmdSPICS8High.BackColor = ButtonColorGreen
            cmdSPICS8Low.BackColor = ButtonColorOrig

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' The Low variant for P4.3/GPIO53: the setup string 0204000400000100 matches the high
    ''' handler's, and the level string ends its group copy with 0000.
    ''' </summary>
    Private Sub cmdSPICS8Low_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSPICS8Low.Click

        Try


            'OUT P4.3/GPIO53 (SWITCH SIM_RST LOW)
            Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0204000400000100", "", True)
            'IN P4.3/GPIO53 (SIM_RST LOW)
            Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0104000400000000", "", True)

            ' Green on the low button records that 0104000400000000 was the last level string sent
            ' for this line.
            cmdSPICS8Low.BackColor = ButtonColorGreen
            cmdSPICS8High.BackColor = ButtonColorOrig

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Sets the SWBP line high, using a different string pair per mode. The GSM pair uses 030004 in
    ''' digits 3 to 8 and 0103000400040000 as its level string. The other pair uses 000040, with
    ''' 0100004000400000 repeating 0040.
    ''' </summary>
    Private Sub cmdSWBPHigh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSWBPHigh.Click

        Try

            ' Only the branch that matches optGSM runs, so each click sends exactly two strings.
            If optGSM.Checked Then
                'OUT P4.3 (SWITCH UART_SIMBOOT LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0203000400000100", "", True)
                'IN P4.3  (UART_SIMBOOT HIGH)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0103000400040000", "", True)
            Else
                'OUT GPIO14 (SWITCH SERIAL_N HIGH)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0200004000000100", "", True)
                'IN GPIO14 (SERIAL_N HIGH)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0100004000400000", "", True)
            End If

            cmdSWBPHigh.BackColor = ButtonColorGreen
            cmdSWBPLow.BackColor = ButtonColorOrig

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' The Low variant of cmdSWBPHigh with the same branch choice. The level strings
    ''' 0103000400000000 and 0100004000000000 carry 0000 in digits 9 to 12.
    ''' </summary>
    Private Sub cmdSWBPLow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSWBPLow.Click

        Try

            If optGSM.Checked Then

                'OUT P4.3 (SWITCH UART_SIMBOOT LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0203000400000100", "", True)
                'IN P4.3  (UART_SIMBOOT LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0103000400000000", "", True)

            Else

                'OUT GPIO14 (SWITCH SERIAL_N HIGH)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0200004000000100", "", True)
                'IN GPIO14 (SERIAL_N LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0100004000000000", "", True)

            End If

            ' The partner is reset before this button is marked. Both assignments run together, so
            ' their order makes no visible difference.
            cmdSWBPHigh.BackColor = ButtonColorOrig
            cmdSWBPLow.BackColor = ButtonColorGreen

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Sets the UCTS2 line high in both modes. The digits 010004 are shared by 0201000400000100 and
    ''' 0101000400040000, and the level string repeats 0004.
    ''' </summary>
    Private Sub cmdUCTS2High_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUCTS2High.Click

        Try

            'OUT P4.2 (SWITCH USB_CTS_ON LOW)
            Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0201000400000100", "", True)
            'IN P4.2 (USB_CTS_ON HIGH)
            Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0101000400040000", "", True)

            ' Colors mark high as applied only after both calls have returned.
            cmdUCTS2High.BackColor = ButtonColorGreen
            cmdUCTS2Low.BackColor = ButtonColorOrig

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' The Low variant of cmdUCTS2High, sending 0101000400000000 after the same setup string.
    ''' </summary>
    Private Sub cmdUCTS2Low_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUCTS2Low.Click

        Try

            'OUT P4.2 (SWITCH USB_CTS_ON LOW)
            Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0201000400000100", "", True)
            'IN P4.2 (USB_CTS_ON LOW)
            Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0101000400000000", "", True)

            cmdUCTS2Low.BackColor = ButtonColorGreen
            cmdUCTS2High.BackColor = ButtonColorOrig

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Sets the UCTS line high. The GSM branch uses 001000 in digits 3 to 8, with level string
    ''' 0100100010000000. The other branch uses 020001, with level string 0102000100010000.
    ''' </summary>
    Private Sub cmdUCTSHigh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUCTSHigh.Click

        Try

            ' The optGSM choice changes every digit group of both strings here, not just the
            ' level.
            If optGSM.Checked Then
                'OUT P4.1 (SWITCH IRIDA_PWR_ON LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0200100000000100", "", True)
                'IN P4.1 (IRIDA_PWR_ON HIGH)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0100100010000000", "", True)
            Else
                'OUT GPIO9 (SWITCH USB_CTS_ON LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0202000100000100", "", True)
                'IN GPIO9 (USB_CTS_ON HIGH)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0102000100010000", "", True)
            End If

            cmdUCTSHigh.BackColor = ButtonColorGreen
            cmdUCTSLow.BackColor = ButtonColorOrig

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' The Low variant of cmdUCTSHigh: both branches keep their setup strings and put 0000 in
    ''' digits 9 to 12 of the level string.
    ''' </summary>
    Private Sub cmdUCTSLow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUCTSLow.Click

        Try

            If optGSM.Checked Then
                'OUT P4.1 (SWITCH IRIDA_PWR_ON LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0200100000000100", "", True)
                'IN P4.1 (IRIDA_PWR_ON LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0100100000000000", "", True)
            Else
                'OUT GPIO9 (SWITCH USB_CTS_ON LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0202000100000100", "", True)
                'IN GPIO9 (USB_CTS_ON LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0102000100000000", "", True)
            End If

            ' Green on this button and the original color on cmdUCTSHigh leave low as the shown
            ' state.
            cmdUCTSLow.BackColor = ButtonColorGreen
            cmdUCTSHigh.BackColor = ButtonColorOrig

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Sets the UDCD line high. The GSM level string 0100010001000000 repeats the group 0100. The
    ''' other branch's string 0101000100010000 repeats 0001.
    ''' </summary>
    Private Sub cmdUDCDHigh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUDCDHigh.Click

        Try

            ' Each branch sends its setup string first, and the setup strings are identical in the
            ' High and Low handlers.
            If optGSM.Checked Then
                'OUT P4.0 (SWITCH USB_DCD_ON LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0200010000000100", "", True)
                'IN P4.0 (USB_DCD_ON HIGH)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0100010001000000", "", True)
            Else
                'OUT GPIO8 (SWITCH USB_DCD_ON LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0201000100000100", "", True)
                'IN GPIO8 (USB_DCD_ON HIGH)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0101000100010000", "", True)
            End If

            cmdUDCDHigh.BackColor = ButtonColorGreen
            cmdUDCDLow.BackColor = ButtonColorOrig

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' The Low variant of cmdUDCDHigh: the level strings are 0100010000000000 in GSM mode and
    ''' 0101000100000000 otherwise.
    ''' </summary>
    Private Sub cmdUDCDLow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUDCDLow.Click

        Try

            If optGSM.Checked Then
                'OUT P4.0 (SWITCH USB_DCD_ON LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0200010000000100", "", True)
                'IN P4.0 (USB_DCD_ON LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0100010000000000", "", True)
            Else
                'OUT GPIO8 (SWITCH USB_DCD_ON LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0201000100000100", "", True)
                'IN GPIO8 (USB_DCD_ON LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0101000100000000", "", True)
            End If

            cmdUDCDLow.BackColor = ButtonColorGreen
            cmdUDCDHigh.BackColor = ButtonColorOrig

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Sets the UDSR line high. The GSM branch repeats the group 0400 in 0100040004000000. The
    ''' other branch uses 040800 in digits 3 to 8 and repeats 0800 in 0104080008000000.
    ''' </summary>
    Private Sub cmdUDSRHigh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUDSRHigh.Click

        Try

            If optGSM.Checked Then
                'OUT P4.2 (SWITCH USB_DSR_ON LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0200040000000100", "", True)
                'IN P4.2 (USB_DSR_ON HIGH)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0100040004000000", "", True)
            Else
                'OUT GPIO10 (SWITCH USB_DSR_ON LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0204080000000100", "", True)
                'IN GPIO10 (USB_DSR_ON HIGH)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0104080008000000", "", True)
            End If

            cmdUDSRHigh.BackColor = ButtonColorGreen
            cmdUDSRLow.BackColor = ButtonColorOrig

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' The Low variant of cmdUDSRHigh. Its level strings keep digits 1 to 8 of the high versions
    ''' and end with eight zeros.
    ''' </summary>
    Private Sub cmdUDSRLow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUDSRLow.Click

        Try

            If optGSM.Checked Then
                'OUT P4.2 (SWITCH USB_DSR_ON LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0200040000000100", "", True)
                'IN P4.2 (USB_DSR_ON LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0100040000000000", "", True)
            Else
                'OUT GPIO10 (SWITCH USB_DSR_ON LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0204080000000100", "", True)
                'IN GPIO10 (USB_DSR_ON LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0104080000000000", "", True)
            End If

            ' Only reached when both calls in the chosen branch returned without an exception.
            cmdUDSRLow.BackColor = ButtonColorGreen
            cmdUDSRHigh.BackColor = ButtonColorOrig

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Sets the UDTR line high. The GSM branch repeats the group 0800 in 0100080008000000. The
    ''' other branch uses 041000 and repeats 1000 in 0104100010000000.
    ''' </summary>
    Private Sub cmdUDTRHigh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUDTRHigh.Click

        Try

            If optGSM.Checked Then
                'OUT P4.3 (SWITCH USB_DTR_ON LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0200080000000100", "", True)
                'IN P4.3 (USB_DTR_ON HIGH)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0100080008000000", "", True)
            Else
                'OUT GPIO12 (SWITCH USB_DTR_ON LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0204100000000100", "", True)
                'IN GPIO12 (USB_DTR_ON HIGH)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0104100010000000", "", True)
            End If

            cmdUDTRHigh.BackColor = ButtonColorGreen
            cmdUDTRLow.BackColor = ButtonColorOrig

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' The Low variant of cmdUDTRHigh: the setup strings are the same, and the level strings are
    ''' 0100080000000000 and 0104100000000000.
    ''' </summary>
    Private Sub cmdUDTRLow_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUDTRLow.Click

        Try

            If optGSM.Checked Then
                'OUT P4.3 (SWITCH USB_DTR_ON LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0200080000000100", "", True)
                'IN P4.3 (USB_DTR_ON LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0100080000000000", "", True)
            Else
                'OUT GPIO12 (SWITCH USB_DTR_ON LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0204100000000100", "", True)
                'IN GPIO12 (USB_DTR_ON LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0104100000000000", "", True)
            End If

            cmdUDTRLow.BackColor = ButtonColorGreen
            cmdUDTRHigh.BackColor = ButtonColorOrig

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Sets the URI line high. The GSM branch repeats the group 0200 in 0100020002000000. The other
    ''' branch uses 040400 and repeats 0400 in 0104040004000000.
    ''' </summary>
    Private Sub cmdURIHigh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdURIHigh.Click

        Try

            If optGSM.Checked Then
                'OUT P4.1 (SWITCH USB_RI_ON LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0200020000000100", "", True)
                'IN P4.1 (USB_RI_ON HIGH)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0100020002000000", "", True)
            Else
                'OUT GPIO11 (SWITCH USB_RI_ON LOW)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0204040000000100", "", True)
                'IN GPIO11 (USB_RI_ON HIGH)
                Call Comm_P2K.CommP2K("GPIO_TEST", AnsP2K, "0104040004000000", "", True)
            End If

            ' Marks high as applied for URI and resets cmdURILow to the original color.
            cmdURIHigh.BackColor = ButtonColorGreen
            cmdURILow.BackColor = ButtonColorOrig

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try

    End Sub

End Class
