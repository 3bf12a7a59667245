Imports System.Windows.Forms

' The 3GSM "GSM 2" and "GSM 3" pages' groups that had no handler (the page helpers are
' RadioCommOtherTests').
Partial Public Class RadioCommOtherTests

    <Fact>
    Public Sub GSM3SendsTheCameraItemAsTheCommonPageDoes()
        Dim P As Form = Page(6, "Form3GSM_Header", "Form3GSM_GSM_3")
        Ctl(P, "ComboBoxTST_CAMERA").SelectedItem = "Camera Write"
        Assert.True(Ctl(P, "TextBoxTST_CAMERASupportingData").Enabled)
        Ctl(P, "TextBoxTST_CAMERASupportingData").Text = "0102"
        Reply("TST_CAMERA", "32", 8, "00")
        Click(P, "ButtonTST_CAMERA")
        Assert.Equal({"P2K|TST_CAMERA|320102"}, Cmds("TST_CAMERA"))
        Assert.Equal("00", Ctl(P, "TextBoxTST_CAMERAResponse").Text)
        Assert.Contains("TST_CAMERA", Status())
    End Sub

    <Fact>
    Public Sub GSM2WritesAGpioMuxPinFromItsInputs()
        Dim P As Form = Page(6, "Form3GSM_Header", "Form3GSM_GSM_2")
        Ctl(P, "ComboBoxGPIO_MUX_CTRLProcessor").Text = "01"
        Ctl(P, "ComboBoxGPIO_MUX_CTRLGPIOPort").Text = "02"
        Ctl(P, "TextBoxGPIO_MUX_CTRLGPIOPinNumber").Text = "05"
        Ctl(P, "RadioButtonGPIO_MUX_CTRLWrite").Checked = True
        Ctl(P, "TextBoxGPIO_MUX_CTRLGPIOData").Text = "01"
        Reply("GPIO_MUX_CTRL", "0102", 8, "AA")
        Click(P, "ButtonGPIO_MUX_CTRL")
        Assert.Equal({"P2K|GPIO_MUX_CTRL|0102050101"}, Cmds("GPIO_MUX_CTRL"))
        Assert.Equal("AA", Ctl(P, "TextBoxLabelGPIO_MUX_CTRLResponseData").Text)
    End Sub

End Class
