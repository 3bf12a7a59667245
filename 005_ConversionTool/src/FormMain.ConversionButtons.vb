' Wires the form's buttons and option buttons to a set of converters that all read from and write
' to the form's text boxes, so the boxes are the only state the handlers share. One pair of
' handlers maps channels 0 to 8191 to a frequency that starts at 470 and steps by 0.05, and back.
' A second pair routes a band name to per-band helpers. Further handlers pass numbers to the 5_2,
' 6_9, 11_4 and 4_11 helpers, run one of sixteen string operations picked by combo index, and
' switch a number box between three bases. Every handler except the option-button ones sends
' exceptions, such as Integer or Short overflow, to ErrorHandler.
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that the Handles clause on rbFreq2MFChanDec_CheckedChanged can bind
    ''' to its CheckedChanged event.
    ''' </summary>
    Friend WithEvents rbFreq2MFChanDec As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Val stops at the first character it cannot parse, so "12x" reads as 12, and its Double
    ''' result is rounded to Integer on assignment.
    ''' </summary>
    Private Sub cmdMFChan2Freq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMFChan2Freq.Click
        Dim Chan As Integer
        Try

            If txtMFChan2FreqChan.Text = "" Then
                Exit Sub
            End If

            If rbMFChan2FreqDec.Checked = True Then
                Chan = Val(txtMFChan2FreqChan.Text)
            Else
                ' The "&H" prefix makes Val read the text as hexadecimal, so "1F" gives 31 and a
                ' frequency of 31 * 0.05 + 470 = 471.55.
                Chan = Val("&H" & txtMFChan2FreqChan.Text)
            End If

            ' 8192 channels are accepted, so the highest frequency is 8191 * 0.05 + 470 = 879.55;
            ' Str puts a leading space before non-negative results.
            If (Chan >= 0 And Chan <= 8191) Then
                txtMFChan2FreqFreq.Text = Str(Chan * 0.05 + 470.0)
            Else
                'Not a Valid Channel
                txtMFChan2FreqFreq.Text = ""
                IntResponse = MsgBox("Not a Valid Channel", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Invalid Channel")
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Reverses the channel formula, and CInt rounds to the nearest channel, so 475.02 gives 100.4
    ''' and then channel 100.
    ''' </summary>
    Private Sub cmdFreq2MFChan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFreq2MFChan.Click
        Dim Freq As Double
        Dim Chan As Integer
        Try

            If txtFreq2MFChanFreq.Text = "" Then
                Exit Sub
            End If

            Freq = Val(txtFreq2MFChanFreq.Text)

            ' A frequency below 470 gives a negative channel and is rejected below, while a value
            ' too large for Integer makes CInt throw, and ErrorHandler reports it.
            Chan = CInt((Freq - 470.0) / 0.05)

            If (Chan >= 0 And Chan <= 8191) Then
                If rbFreq2MFChanDec.Checked = True Then
                    txtFreq2MFChanChan.Text = Str(Chan)
                Else
                    ' Hex writes uppercase digits with no prefix, such as "64" for 100, which is
                    ' the same form the hex entry box expects.
                    txtFreq2MFChanChan.Text = Hex(Chan)
                End If

            Else
                'Not a Valid Frequency
                txtFreq2MFChanChan.Text = ""
                IntResponse = MsgBox("Not a Valid Frequency", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Invalid Frequency")
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub


    ''' <summary>
    ''' Clears only the text boxes; the option buttons and the labels keep their current state.
    ''' </summary>
    Private Sub cmdClearMediaFLO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClearMediaFLO.Click
        Try

            txtMFChan2FreqChan.Text = ""
            txtMFChan2FreqFreq.Text = ""
            txtFreq2MFChanFreq.Text = ""
            txtFreq2MFChanChan.Text = ""

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' This handler and the one below run for both buttons on each switch. The label records which
    ''' base the box holds, so only the first handler to run converts the text, and the second finds
    ''' the label already changed. An empty box reads as 0 and becomes "0" or " 0".
    ''' </summary>
    Private Sub rbMFChan2FreqDec_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMFChan2FreqDec.CheckedChanged
        If rbMFChan2FreqDec.Checked = True Then
            rbMFChan2FreqHex.Checked = False

            If lblMFChan2Freq.Text = "Enter Chan (Hex):" Then
                lblMFChan2Freq.Text = "Enter Chan (Dec):"
                txtMFChan2FreqChan.Text = Str(Val("&H" & txtMFChan2FreqChan.Text))
            End If
        Else
            ' Checking the partner button here keeps exactly one base selected, even if the
            ' Checked state is changed from code.
            rbMFChan2FreqHex.Checked = True

            If lblMFChan2Freq.Text = "Enter Chan (Dec):" Then
                lblMFChan2Freq.Text = "Enter Chan (Hex):"
                txtMFChan2FreqChan.Text = Hex(Val(txtMFChan2FreqChan.Text))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the decimal handler; the label test here keeps the text from being converted twice
    ''' when both events fire.
    ''' </summary>
    Private Sub rbMFChan2FreqHex_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMFChan2FreqHex.CheckedChanged
        If rbMFChan2FreqHex.Checked = True Then
            rbMFChan2FreqDec.Checked = False

            If lblMFChan2Freq.Text = "Enter Chan (Dec):" Then
                lblMFChan2Freq.Text = "Enter Chan (Hex):"
                txtMFChan2FreqChan.Text = Hex(Val(txtMFChan2FreqChan.Text))
            End If
        Else
            rbMFChan2FreqDec.Checked = True

            If lblMFChan2Freq.Text = "Enter Chan (Hex):" Then
                lblMFChan2Freq.Text = "Enter Chan (Dec):"
                txtMFChan2FreqChan.Text = Str(Val("&H" & txtMFChan2FreqChan.Text))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps the partner button and the result label in step, then repeats the conversion so the
    ''' output shows in the new base.
    ''' </summary>
    Private Sub rbFreq2MFChanDec_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbFreq2MFChanDec.CheckedChanged
        If rbFreq2MFChanDec.Checked = True Then
            rbFreq2MFChanHex.Checked = False
            lblFreq2MFChanResult.Text = "Chan (Dec):"
        Else
            rbFreq2MFChanHex.Checked = True
            lblFreq2MFChanResult.Text = "Chan (Hex):"
        End If

        ' PerformClick runs cmdFreq2MFChan_Click again, which leaves the result unchanged when the
        ' frequency box is empty.
        cmdFreq2MFChan.PerformClick()
    End Sub

    ''' <summary>
    ''' Mirror of the decimal handler. Both run on a single switch, so the conversion may be
    ''' recomputed twice with the same result.
    ''' </summary>
    Private Sub rbFreq2MFChanHex_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbFreq2MFChanHex.CheckedChanged
        If rbFreq2MFChanHex.Checked = True Then
            rbFreq2MFChanDec.Checked = False
            lblFreq2MFChanResult.Text = "Chan (Hex):"
        Else
            rbFreq2MFChanDec.Checked = True
            lblFreq2MFChanResult.Text = "Chan (Dec):"
        End If

        cmdFreq2MFChan.PerformClick()
    End Sub

    ''' <summary>
    ''' With nothing selected, SelectedIndex is -1, and any index not listed here matches no case,
    ''' so nothing happens. Cases 4 and 5 call the same helper with the flag 0 or 1.
    ''' </summary>
    Private Sub cmdExecute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExecute.Click
        Try

            ' The items of cmboFunction, in their order.
            Select Case cmboFunction.SelectedIndex
                Case 0 : ClearFields()
                Case 1 : ConvertString1DecimalToASCII()
                Case 2 : ConvertString1HexToASCII()
                Case 3 : ConvertString1ASCIIToDecimal()
                Case 4 : ConvertString1ASCIIToHex(0)
                Case 5 : ConvertString1ASCIIToHex(1)
                Case 6 : ConvertBitToByte()
                Case 7 : ConvertString1StartBitToByte()
                Case 8 : ConvertString1OffsetToStartBit()
                Case 9 : ConvertString1ToSeemGlobalFlexTable()
                Case 10 : ConvertString1FlexToASCII()
                Case 11 : ConvertHex2Flex()
                Case 12 : ConvertSeemGlobalFlexTableToString2()
                Case 13 : CompareStringsByByte()
                Case 14 : CompareStringsByBit()
                Case 15 : DisplayASCIITable()
            End Select

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Like patterns are tested in order: "*" matches any run of characters and "#" exactly one
    ''' digit. So "W* Band #" only accepts names that end in a one-digit band number. A band that
    ''' matches none exits and leaves the outputs as they were.
    ''' </summary>
    Private Sub cmdChan2Freq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChan2Freq.Click
        Dim Band As String
        Dim Channel As Short
        Dim FreqRX, FreqTX As Single
        Try

            Band = cmboBandSelect.Text
            ' CShort throws for a channel outside -32768 to 32767, and ErrorHandler reports it.
            Channel = CShort(Val(txtChan2FreqChan.Text))

            If Band Like "GSM *" Then
                GSMChan2Freq(Band, Channel, FreqRX, FreqTX)
            ElseIf Band Like "CDMA *" Or Band = "AMPS" Then
                CDMAChan2Freq(Band, Channel, FreqRX, FreqTX)
            ElseIf Band Like "TDMA *" Then
                TDMAChan2Freq(Band, Channel, FreqRX, FreqTX)
            ElseIf Band = "iDEN" Then
                iDENChan2Freq(Channel, FreqRX, FreqTX)
            ElseIf Band Like "W* Band #" Then
                WCDMAChan2Freq(Band, Channel, FreqRX, FreqTX)
            Else
                Exit Sub
            End If

            ' Shows the values that FreqRX and FreqTX hold after the band helper returns.
            txtChan2FreqRx.Text = Str(FreqRX)
            txtChan2FreqTx.Text = Str(FreqTX)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same band routing as cmdChan2Freq_Click, and adds the direction taken from optRx,
    ''' so any other state counts as TX.
    ''' </summary>
    Private Sub cmdFreq2Chan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFreq2Chan.Click
        Dim Band, TxRx As String
        Dim Freq As Single
        Dim Channel As Short
        Try

            Band = cmboBandSelect.Text
            Freq = CSng(Val(txtFreq2ChanFreq.Text))
            If optRx.Checked = True Then TxRx = "RX" Else TxRx = "TX"

            If Band Like "GSM *" Then
                GSMFreq2Chan(Band, TxRx, Freq, Channel)
            ElseIf Band Like "CDMA *" Or Band = "AMPS" Then
                CDMAFreq2Chan(Band, TxRx, Freq, Channel)
            ElseIf Band Like "TDMA *" Then
                TDMAFreq2Chan(Band, TxRx, Freq, Channel)
            ElseIf Band = "iDEN" Then
                iDENfreq2Chan(TxRx, Freq, Channel)
            ElseIf Band Like "W* Band #" Then
                WCDMAFreq2Chan(Band, TxRx, Freq, Channel)
            Else
                Exit Sub
            End If

            ' Channel starts at 0, so the box shows " 0" when the helper leaves it unchanged.
            txtFreq2ChanResult.Text = Str(Channel)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Clears both conversion directions of the band converter but keeps the selected band.
    ''' </summary>
    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        Try

            txtChan2FreqChan.Text = ""
            txtChan2FreqRx.Text = ""
            txtChan2FreqTx.Text = ""
            txtFreq2ChanFreq.Text = ""
            txtFreq2ChanResult.Text = ""

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Val returns a Double that is rounded to the nearest even value when stored in the Integer,
    ''' so "2.5" becomes 2 and "3.5" becomes 4. Input outside Integer range throws.
    ''' </summary>
    Private Sub cmdGo5_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGo5_2.Click
        Dim DecimalNum As Integer
        Try

            DecimalNum = Val(txtDec5_2.Text)
            txtResult5_2.Text = ConvertTo5_2(DecimalNum)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The raw text goes straight to the helper. CStr formats the result without the leading space
    ''' that Str adds.
    ''' </summary>
    Private Sub cmdGo5_2Dec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGo5_2Dec.Click
        Try

            txtResult5_2Dec.Text = CStr(ConvertFrom5_2(txt5_2Dec.Text))

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdClear5_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear5_2.Click
        Try

            txtDec5_2.Text = ""
            txtResult5_2.Text = ""
            txt5_2Dec.Text = ""
            txtResult5_2Dec.Text = ""

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the 5_2 handlers, with ConvertTo6_9 doing the work.
    ''' </summary>
    Private Sub cmdGo6_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGo6_9.Click
        Dim DecimalNum As Integer
        Try

            DecimalNum = Val(txtDec6_9.Text)
            txtResult6_9.Text = ConvertTo6_9(DecimalNum)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdGo6_9Dec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGo6_9Dec.Click
        Try

            txtResult6_9Dec.Text = CStr(ConvertFrom6_9(txt6_9Dec.Text))

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdClear6_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear6_9.Click
        Try

            txtDec6_9.Text = ""
            txtResult6_9.Text = ""
            txt6_9Dec.Text = ""
            txtResult6_9Dec.Text = ""

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the 5_2 handlers, with ConvertTo11_4 doing the work.
    ''' </summary>
    Private Sub cmdGo11_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGo11_4.Click
        Dim DecimalNum As Integer
        Try

            DecimalNum = Val(txtDec11_4.Text)
            txtResult11_4.Text = ConvertTo11_4(DecimalNum)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdGo11_4Dec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGo11_4Dec.Click
        Try

            txtResult11_4Dec.Text = CStr(ConvertFrom11_4(txt11_4Dec.Text))

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdClear11_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear11_4.Click
        Try

            txtDec11_4.Text = ""
            txtResult11_4.Text = ""
            txt11_4Dec.Text = ""
            txtResult11_4Dec.Text = ""

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the 5_2 handlers, with ConvertTo4_11 doing the work.
    ''' </summary>
    Private Sub cmdGo4_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGo4_11.Click
        Dim DecimalNum As Integer
        Try

            DecimalNum = Val(txtDec4_11.Text)
            txtResult4_11.Text = ConvertTo4_11(DecimalNum)

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdGo4_11Dec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGo4_11Dec.Click
        Try

            txtResult4_11Dec.Text = CStr(ConvertFrom4_11(txt4_11Dec.Text))

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    Private Sub cmdClear4_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear4_11.Click
        Try

            txtDec4_11.Text = ""
            txtResult4_11.Text = ""
            txt4_11Dec.Text = ""
            txtResult4_11Dec.Text = ""

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' One switch raises this event twice: once for the button being cleared and once for the one
    ''' being checked. sender.Checked is resolved at run time because sender is typed Object.
    ''' </summary>
    Private Sub optBase_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optBaseDec.CheckedChanged, optBaseHex.CheckedChanged, optBaseBin.CheckedChanged
        Dim Value As Long
        Dim TempStr As String
        Try

            ' The button being cleared names the base the box holds; the one now checked names
            ' the base to show.
            If sender.Checked = True Then Exit Sub
            ' The text is read in the old base, held as a Long, then written in the new base, so a
            ' value too large for Long throws during the read.
            TempStr = txtBaseConv.Text
            If sender Is optBaseHex Then
                Value = Hex2Dec(TempStr)
            ElseIf sender Is optBaseBin Then
                Value = Bin2Dec(TempStr)
            Else
                Value = Val(TempStr)
            End If

            ' Only the button checked by now decides the output format. If no button is checked,
            ' the box keeps its old text.
            If optBaseHex.Checked = True Then
                txtBaseConv.Text = Dec2Hex(Value, -1)
            ElseIf optBaseBin.Checked = True Then
                txtBaseConv.Text = Dec2Bin(Value)
            ElseIf optBaseDec.Checked = True Then
                txtBaseConv.Text = CStr(Value)
            End If

        Catch ex As Exception
            ErrorHandler(ex, "", Nothing, Nothing)
        End Try
    End Sub

End Class
