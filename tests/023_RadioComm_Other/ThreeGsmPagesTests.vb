Imports System.Windows.Forms

' The 3GSM "GSM 2" and "GSM 3" pages' groups that had no handler, and GSM 3's RQBER poll (the
' page helpers are RadioCommOtherTests').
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

    <Fact>
    Public Sub GSM3PollsRQBERUntilStopPoll()
        Dim P As Form = Page(6, "Form3GSM_Header", "Form3GSM_GSM_3")
        ReplyFile("RQBER||8|0000000A0000000100000002", "RQBER||8|000003E800000005000000F4")
        Dim OnWhilePolling As Object = Nothing
        Dim Stopper As New Timer With {.Interval = 50}
        AddHandler Stopper.Tick, Sub()
                                     If Cmds("RQBER").Length < 2 Then Exit Sub
                                     Stopper.Stop()
                                     OnWhilePolling = Ctl(P, "ButtonRQBERPollOn").BackColor
                                     Click(P, "ButtonRQBERPollOff")
                                 End Sub
        Stopper.Start()
        Click(P, "ButtonRQBERPollOn")
        ReplyFile()
        Assert.InRange(Cmds("RQBER").Length, 2, 3)
        Assert.All(Cmds("RQBER"), Sub(L) Assert.Equal("P2K|RQBER|", L))
        Assert.Equal("1000", Ctl(P, "TextBoxRQBERFramesCollected").Text)
        Assert.Equal("0.1", Ctl(P, "TextBoxRQBERBitsInErrorPercent").Text)
        Assert.Equal(Drawing.Color.LawnGreen, OnWhilePolling)
        Assert.Equal(Drawing.Color.LawnGreen, Ctl(P, "ButtonRQBERPollOff").BackColor)
        Assert.Equal(Drawing.SystemColors.Control, Ctl(P, "ButtonRQBERPollOn").BackColor)
    End Sub

End Class
