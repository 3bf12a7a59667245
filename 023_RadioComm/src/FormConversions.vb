' Calculators for radio channel numbering and number formats. The channel-to-frequency and
' frequency-to-channel handlers read the shared technology option buttons to pick a band string.
' They pass that string, with the parsed channel or frequency, to the matching Conversions routine
' and show the ByRef results it fills. Four fixed-point formats each have a button that sends a
' decimal integer to ConvertToX_Y and a button that sends text back through ConvertFromX_Y; a
' UARFCN pair scales by five, and a hex/ASCII pair rewrites one box in place. Load reads its icon
' through the global FormConversionsPtr, so that variable must already point at this form, and
' Closed sets it to Nothing.
Partial Friend Class FormConversions
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' For each fixed-point format X_Y, txtDecX_Y takes a decimal input and txtResultX_Y shows it
    ''' converted, while txtX_YDec takes formatted text and txtResultX_YDec shows its decimal value.
    ''' </summary>
    Public WithEvents txtResult6_9 As System.Windows.Forms.TextBox
    Public WithEvents txtDec6_9 As System.Windows.Forms.TextBox
    Public WithEvents txt6_9Dec As System.Windows.Forms.TextBox
    Public WithEvents txtResult6_9Dec As System.Windows.Forms.TextBox
    Public WithEvents txtDec5_2 As System.Windows.Forms.TextBox
    Public WithEvents txtResult5_2 As System.Windows.Forms.TextBox
    Public WithEvents txtResult5_2Dec As System.Windows.Forms.TextBox
    Public WithEvents txt5_2Dec As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Both conversion handlers test these technology buttons in four groups: GSM, CDMA with AMPS,
    ''' TDMA, and iDEN; each band button only picks the band string passed to the group's routine.
    ''' </summary>
    Public WithEvents optiDEN As System.Windows.Forms.RadioButton
    Public WithEvents optCDMA1800 As System.Windows.Forms.RadioButton
    Public WithEvents optAMPS As System.Windows.Forms.RadioButton
    Public WithEvents optTDMA1900 As System.Windows.Forms.RadioButton
    Public WithEvents optTDMA800 As System.Windows.Forms.RadioButton
    Public WithEvents optGSM450 As System.Windows.Forms.RadioButton
    Public WithEvents optGSM850 As System.Windows.Forms.RadioButton
    Public WithEvents optGSM900 As System.Windows.Forms.RadioButton
    Public WithEvents optGSM1800 As System.Windows.Forms.RadioButton
    Public WithEvents optGSM1900 As System.Windows.Forms.RadioButton
    Public WithEvents optCDMA800 As System.Windows.Forms.RadioButton
    Public WithEvents optCDMA1900 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Input and output boxes shared by the channel-to-frequency and frequency-to-channel buttons.
    ''' </summary>
    Public WithEvents txtChan2FreqRx As System.Windows.Forms.TextBox
    Public WithEvents txtChan2FreqChan As System.Windows.Forms.TextBox
    Public WithEvents txtChan2FreqTx As System.Windows.Forms.TextBox
    Public WithEvents txtFreq2ChanFreq As System.Windows.Forms.TextBox
    Public WithEvents txtFreq2ChanResult As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Direction choice, read only by the frequency-to-channel handler; channel-to-frequency always
    ''' returns both Rx and Tx.
    ''' </summary>
    Public WithEvents optRx As System.Windows.Forms.RadioButton
    Public WithEvents optTx As System.Windows.Forms.RadioButton
    Public WithEvents txt4_11Dec As System.Windows.Forms.TextBox
    Public WithEvents txtResult4_11Dec As System.Windows.Forms.TextBox
    Public WithEvents txtResult11_4Dec As System.Windows.Forms.TextBox
    Public WithEvents txt11_4Dec As System.Windows.Forms.TextBox
    Public WithEvents txtResult4_11 As System.Windows.Forms.TextBox
    Public WithEvents txtDec4_11 As System.Windows.Forms.TextBox
    Public WithEvents txtDec11_4 As System.Windows.Forms.TextBox
    Public WithEvents txtResult11_4 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Each technology group runs only when one of its buttons is checked, and it fills RxFreq and
    ''' TxFreq through the Conversions call. If no technology button is checked, both stay 0 and the
    ''' boxes show " 0".
    ''' </summary>
    Private Sub cmdChan2Freq_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdChan2Freq.Click

        Dim tempString As String
        Dim Chan As Short
        Dim RxFreq As Single
        Dim TxFreq As Single
        Dim HW As Short

        ' Val reads the leading numeric part, so "124abc" gives 124 and an empty box gives 0.
        ' CShort rounds half to even (12.5 gives 12) and throws OverflowException outside -32768
        ' to 32767.
        Chan = CShort(Val(txtChan2FreqChan.Text))

        If optGSM450.Checked = True Or optGSM850.Checked = True Or optGSM900.Checked = True Or optGSM1800.Checked = True Or optGSM1900.Checked = True Then
            If optGSM450.Checked = True Then
                tempString = "450"
            End If
            If optGSM850.Checked = True Then
                tempString = "850"
            End If
            If optGSM900.Checked = True Then
                tempString = "900"
            End If
            If optGSM1800.Checked = True Then
                tempString = "1800"
            End If
            If optGSM1900.Checked = True Then
                tempString = "1900"
            End If
            ' Every Chan2Freq call gets HW set to 0 just before it.
            HW = 0
            Conversions.GSMChan2Freq(tempString, Chan, RxFreq, TxFreq, HW)
        End If

        If optCDMA800.Checked = True Or optCDMA1800.Checked = True Or optCDMA1900.Checked = True Or optAMPS.Checked = True Then
            If optCDMA800.Checked = True Then
                tempString = "800"
            End If
            If optCDMA1800.Checked = True Then
                tempString = "1800"
            End If
            If optCDMA1900.Checked = True Then
                tempString = "1900"
            End If
            ' AMPS uses the same "800" string and CDMA routine as CDMA800, so the two give
            ' identical results.
            If optAMPS.Checked = True Then
                tempString = "800"
            End If
            HW = 0
            Conversions.CDMAChan2Freq(tempString, Chan, RxFreq, TxFreq, HW)
        End If

        If optTDMA800.Checked = True Or optTDMA1900.Checked = True Then
            If optTDMA800.Checked = True Then
                tempString = "800"
            End If
            If optTDMA1900.Checked = True Then
                tempString = "1900"
            End If
            HW = 0
            Conversions.TDMAChan2Freq(tempString, Chan, RxFreq, TxFreq, HW)
        End If

        If optiDEN.Checked = True Then
            HW = 0
            Conversions.iDENChan2Freq(Chan, RxFreq, TxFreq, HW)
        End If

        ' Str always writes a period as the decimal mark and puts a leading space before
        ' non-negative values, for example " 935.2".
        txtChan2FreqRx.Text = Str(RxFreq)
        txtChan2FreqTx.Text = Str(TxFreq)

    End Sub
    ''' <summary>
    ''' Clears only the channel and frequency boxes; the fixed-point and UARFCN boxes keep their
    ''' contents.
    ''' </summary>
    Private Sub cmdClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClear.Click
        txtChan2FreqChan.Text = ""
        txtChan2FreqRx.Text = ""
        txtChan2FreqTx.Text = ""

        txtFreq2ChanFreq.Text = ""
        txtFreq2ChanResult.Text = ""

    End Sub
    ''' <summary>
    ''' Each fixed-point clear button empties only the four boxes of its own format.
    ''' </summary>
    Private Sub cmdClear11_4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClear11_4.Click
        txtDec11_4.Text = ""
        txtResult11_4.Text = ""
        txt11_4Dec.Text = ""
        txtResult11_4Dec.Text = ""
    End Sub
    Private Sub cmdClear4_11_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClear4_11.Click
        txtDec4_11.Text = ""
        txtResult4_11.Text = ""
        txt4_11Dec.Text = ""
        txtResult4_11Dec.Text = ""
    End Sub
    Private Sub cmdClear5_2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClear5_2.Click
        txtDec5_2.Text = ""
        txtResult5_2.Text = ""
        txt5_2Dec.Text = ""
        txtResult5_2Dec.Text = ""
    End Sub
    Private Sub cmdClear6_9_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClear6_9.Click
        txtDec6_9.Text = ""
        txtResult6_9.Text = ""
        txt6_9Dec.Text = ""
        txtResult6_9Dec.Text = ""
    End Sub

    Private Sub cmdClearUARFCN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClearUARFCN.Click

        txtUARFCN2FreqChan.Text = ""
        txtUARFCN2Freq.Text = ""
        txtFreq2UARFCNFreq.Text = ""
        txtFreq2UARFCNResult.Text = ""

    End Sub

    ''' <summary>
    ''' Uses the same group selection as the channel-to-frequency handler, plus a direction string
    ''' from optRx or optTx. Chan starts at 0, so " 0" is shown when no technology is checked. If
    ''' neither direction button is checked, TxRx is passed unset.
    ''' </summary>
    Private Sub cmdFreq2Chan_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFreq2Chan.Click
        Dim tempString As String
        Dim Chan As Short
        Dim Freq As Single
        Dim TxRx As String

        If optGSM450.Checked = True Or optGSM850.Checked = True Or optGSM900.Checked = True Or optGSM1800.Checked = True Or optGSM1900.Checked = True Then
            If optGSM450.Checked = True Then
                tempString = "450"
            End If
            If optGSM850.Checked = True Then
                tempString = "850"
            End If
            If optGSM900.Checked = True Then
                tempString = "900"
            End If
            If optGSM1800.Checked = True Then
                tempString = "1800"
            End If
            If optGSM1900.Checked = True Then
                tempString = "1900"
            End If

            ' Val accepts only a period as the decimal mark in any culture. Single holds about
            ' seven significant digits, so a value such as 1930.05 is stored approximately.
            Freq = CSng(Val(txtFreq2ChanFreq.Text))

            If optRx.Checked = True Then
                TxRx = "RX"
            End If
            If optTx.Checked = True Then
                TxRx = "TX"
            End If
            Conversions.GSMFreq2Chan(tempString, TxRx, Freq, Chan)
        End If

        If optCDMA800.Checked = True Or optCDMA1800.Checked = True Or optCDMA1900.Checked = True Or optAMPS.Checked = True Then
            If optCDMA800.Checked = True Then
                tempString = "800"
            End If
            If optCDMA1800.Checked = True Then
                tempString = "1800"
            End If
            If optCDMA1900.Checked = True Then
                tempString = "1900"
            End If
            If optAMPS.Checked = True Then
                tempString = "800"
            End If
            Freq = CSng(Val(txtFreq2ChanFreq.Text))

            If optRx.Checked = True Then
                TxRx = "RX"
            End If
            If optTx.Checked = True Then
                TxRx = "TX"
            End If
            Conversions.CDMAFreq2Chan(tempString, TxRx, Freq, Chan)
        End If

        If optTDMA800.Checked = True Or optTDMA1900.Checked = True Then
            If optTDMA800.Checked = True Then
                tempString = "800"
            End If
            If optTDMA1900.Checked = True Then
                tempString = "1900"
            End If
            Freq = CSng(Val(txtFreq2ChanFreq.Text))

            If optRx.Checked = True Then
                TxRx = "RX"
            End If
            If optTx.Checked = True Then
                TxRx = "TX"
            End If
            Conversions.TDMAFreq2Chan(tempString, TxRx, Freq, Chan)
        End If

        If optiDEN.Checked = True Then
            Freq = CSng(Val(txtFreq2ChanFreq.Text))

            If optRx.Checked = True Then
                TxRx = "RX"
            End If
            If optTx.Checked = True Then
                TxRx = "TX"
            End If
            Conversions.iDENfreq2Chan(TxRx, Freq, Chan)
        End If

        txtFreq2ChanResult.Text = Str(Chan)
    End Sub
    ''' <summary>
    ''' CInt rounds half to even before the conversion, so 6.5 becomes 6 and 7.5 becomes 8; values
    ''' outside the Int32 range throw.
    ''' </summary>
    Private Sub cmdGo11_4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGo11_4.Click
        txtResult11_4.Text = Conversions.ConvertTo11_4(CInt(Val(txtDec11_4.Text)))
    End Sub
    ''' <summary>
    ''' The extra parentheses make the text an expression, so it passes by value even if the
    ''' parameter is ByRef, and the input box cannot be changed. CStr formats the result with the
    ''' current culture.
    ''' </summary>
    Private Sub cmdGo11_4Dec_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGo11_4Dec.Click
        txtResult11_4Dec.Text = CStr(Conversions.ConvertFrom11_4((txt11_4Dec.Text)))
    End Sub
    Private Sub cmdGo4_11_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGo4_11.Click
        txtResult4_11.Text = Conversions.ConvertTo4_11(CInt(Val(txtDec4_11.Text)))
    End Sub
    Private Sub cmdGo4_11Dec_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGo4_11Dec.Click
        txtResult4_11Dec.Text = CStr(Conversions.ConvertFrom4_11((txt4_11Dec.Text)))
    End Sub
    Private Sub cmdGo5_2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGo5_2.Click
        txtResult5_2.Text = Conversions.ConvertTo5_2(CInt(Val(txtDec5_2.Text)))
    End Sub
    Private Sub cmdGo5_2Dec_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGo5_2Dec.Click
        txtResult5_2Dec.Text = CStr(Conversions.ConvertFrom5_2((txt5_2Dec.Text)))
    End Sub
    Private Sub cmdGo6_9_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGo6_9.Click
        txtResult6_9.Text = Conversions.ConvertTo6_9(CInt(Val(txtDec6_9.Text)))
    End Sub
    Private Sub cmdGo6_9Dec_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGo6_9Dec.Click
        txtResult6_9Dec.Text = CStr(Conversions.ConvertFrom6_9((txt6_9Dec.Text)))
    End Sub
    ''' <summary>
    ''' The "/" operator gives a Double, so 10700 shows " 2140" and 10563 shows " 2112.6". Inputs
    ''' above 32767 overflow in CShort.
    ''' </summary>
    Private Sub cmdUARFCN2Freq_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUARFCN2Freq.Click

        Dim lUARFCN As Short

        lUARFCN = CShort(Val(txtUARFCN2FreqChan.Text))
        txtUARFCN2Freq.Text = Str(lUARFCN / 5)

    End Sub
    ''' <summary>
    ''' The product is not rounded, so 2140 gives " 10700" but 2112.61 gives a fractional,
    ''' approximately 10563.05 result.
    ''' </summary>
    Private Sub cmdFreq2UARFCN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFreq2UARFCN.Click

        Dim lFrequency As Single

        lFrequency = CSng(Val(txtFreq2UARFCNFreq.Text))
        txtFreq2UARFCNResult.Text = Str(lFrequency * 5)

    End Sub
    ''' <summary>
    ''' Goes through the global reference rather than Me, so it fails unless FormConversionsPtr is
    ''' set before the form loads.
    ''' </summary>
    Private Sub formConversions_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        FormConversionsPtr.Icon = FormMDIMainPtr.Icon
    End Sub
    Private Sub cmdClearHexToASCII_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClearHexToASCII.Click

        txtHexToASCII.Text = ""


    End Sub
    ''' <summary>
    ''' The same box is both input and output, so pressing the button again converts the previous
    ''' result again.
    ''' </summary>
    Private Sub cmdHexToASCII_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHexToASCII.Click
        txtHexToASCII.Text = Hex2Ascii(txtHexToASCII.Text)
    End Sub
    ''' <summary>
    ''' Sets the global to Nothing so it no longer refers to this closed form.
    ''' </summary>
    Private Sub FormConversions_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        FormConversionsPtr = Nothing
    End Sub
    ''' <summary>
    ''' Writes back into the same box as the hex button, so the two buttons turn its text one way
    ''' and then the other.
    ''' </summary>
    Private Sub cmdASCIIToHex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdASCIIToHex.Click

        txtHexToASCII.Text = Ascii2Hex(txtHexToASCII.Text)

    End Sub
End Class
