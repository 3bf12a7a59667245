Imports System.Windows.Forms

' The GSM and Common pages' buttons that had no handler, PHASE on GSM 1 and 3G 1 and Set Aud Lvl,
' built and pressed as in RadioCommOtherTests (whose page helpers these share).
Partial Public Class RadioCommOtherTests

    <Fact>
    Public Sub CommonPage4UnlocksWithTheTypedCode()
        Dim P As Form = Page(7, "FormCommon_Header", "FormCommon_P2K_4")
        Ctl(P, "ComboBoxSBSDY_LCK").SelectedIndex = 1
        Ctl(P, "TextBoxSBSDY_LCKCode").Text = "1234"
        Reply("SBSDY_LCK", "01", 8, "00")
        Click(P, "ButtonSBSDY_LCK")
        Assert.Equal({"P2K|SBSDY_LCK|0131323334"}, Cmds("SBSDY_LCK"))
        Assert.Equal("00", Ctl(P, "TextBoxSBSDY_LCKStatus").Text)
    End Sub

    <Fact>
    Public Sub GSMPage3SendsBlueToothDataAndShowsTheReply()
        Dim P As Form = Page(2, "FormGSM_Header", "FormGSM_3")
        Ctl(P, "ComboBTTCIParm").SelectedIndex = 1
        Ctl(P, "txtBTDataToRadio").Text = "0C03"
        Reply("BT", "01", 8, "0E04")
        Click(P, "cmdBTExecute")
        Assert.Equal({"P2K|BT|010C03"}, Cmds("BT"))
        Assert.Equal("0E04", Ctl(P, "txtBTDataFromRadio").Text)
    End Sub

    <Fact>
    Public Sub GSMPage1GetsThePhaseParameter()
        Dim P As Form = Page(2, "FormGSM_Header", "FormGSM_1")
        Ctl(P, "comboPhase").SelectedIndex = 1
        Ctl(P, "optPhaseGet").Checked = True
        Reply("PHASE", "005B40", 8, "0011223344")
        Click(P, "cmdPhaseExecute")
        Assert.Equal({"P2K|PHASE|005B40"}, Cmds("PHASE"))
        Assert.StartsWith("1122  3344", Ctl(P, "txtPhaseData").Text)
    End Sub

    <Fact>
    Public Sub GSM1And3G1PhaseSendsTheRecordNumber()
        For Each Names As String() In {New String() {"2", "FormGSM_Header", "FormGSM_1"}, New String() {"5", "Form3G_Header", "Form3G_1"}}
            Dim P As Form = Page(CInt(Names(0)), Names(1), Names(2))
            Ctl(P, "comboPhase").SelectedIndex = 1
            Ctl(P, "txtPhaseData").Text = "AB"
            For Each Record As String In {"3", "9"}
                Ctl(P, "txtRecordNumber").Text = Record
                Ctl(P, "optPhaseGet").Checked = True
                Click(P, "cmdPhaseExecute")
                Ctl(P, "optPhaseSet").Checked = True
                Click(P, "cmdPhaseExecute")
            Next
            Assert.Equal({"P2K|PHASE|005B58", "P2K|PHASE|005B18AB", "P2K|PHASE|005B4C", "P2K|PHASE|005B0CAB"}, Cmds("PHASE"))
        Next
    End Sub

    <Fact>
    Public Sub ThreeGPage4SetsTheAudioLevelOverP2K()
        Dim P As Form = Page(5, "Form3G_Header", "Form3G_4")
        Ctl(P, "UpDownAudLvl").Value = 7
        Click(P, "cmdSetAudLvl")
        Assert.Equal({"P2K|AUD_LVL|07"}, Cmds("AUD_LVL"))
        Assert.Empty(Sent().Where(Function(L) L.StartsWith("QC|")))
        Assert.Contains("AUD_LVL", Status())
    End Sub

    <Fact>
    Public Sub CommonPage5ShowsTheAdbStateTheRadioReports()
        Dim P As Form = Page(7, "FormCommon_Header", "FormCommon_P2K_5")
        Reply("CTRL_ADB", "01", 8, "01")
        Click(P, "ButtonCTRL_ADB_Query")
        Assert.Equal({"P2K|CTRL_ADB|01"}, Cmds("CTRL_ADB"))
        Assert.Equal("ADB Enabled", Ctl(P, "TextBoxCTRL_ADB").Text)
    End Sub

    <Fact>
    Public Sub CommonPage5ShowsTheDockAndRfProbeStatesInTheirOwnBoxes()
        Dim P As Form = Page(7, "FormCommon_Header", "FormCommon_P2K_5")
        Ctl(P, "TextBoxDIVERSITY").Text = "Main"
        Reply("DOCK", "00", 8, "02")
        Reply("RF_PROBE", "0000", 8, "01")
        Click(P, "ButtonDOCK")
        Click(P, "ButtonRF_PROBE")
        Assert.Equal({"Car", "Connected", "Main"}, {Ctl(P, "TextBoxDOCK").Text, Ctl(P, "TextBoxRF_PROBE").Text, Ctl(P, "TextBoxDIVERSITY").Text})
    End Sub

    <Fact>
    Public Sub ThreeGAnd3GSMPage2SendTheChosenTstMsdGetParameter()
        For Each Names As String() In {New String() {"5", "Form3G_Header", "Form3G_2"}, New String() {"6", "Form3GSM_Header", "Form3GSM_GSM_2"}}
            Dim P As Form = Page(CInt(Names(0)), Names(1), Names(2))
            Ctl(P, "ComboBoxTST_MSDParameter").SelectedIndex = 1
            Click(P, "ButtonTST_MSD")
            Assert.Equal({"P2K|TST_MSD|0000"}, Cmds("TST_MSD"))
        Next
    End Sub

End Class
