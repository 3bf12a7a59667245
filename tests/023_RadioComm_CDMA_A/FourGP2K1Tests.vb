Imports System.Windows.Forms

' 023's CDMA1X WiMax "P2K 1" page (FormCDMA1X_4G_P2K1), built as FormMDIMain.FamilyForm builds it
' (the CDMA1X header and the page created, their Ptr fields set, the page shown), its buttons
' pressed with typed input, then what the PhoneComm stand-in received and what the page shows.
Public Class FourGP2K1Tests

    <Fact>
    Public Sub FourGPage1SetsTheAudioLevelAndShowsAnRQReply()
        Dim G As Type = Engine.GetType().Assembly.GetType("RadioComm.ModuleGlobalVariables")
        SetMember(G, "MA", 4)
        SetMember(G, "CommMode", 4)
        Dim Header As Form = CType(Activator.CreateInstance(G.Assembly.GetType("RadioComm.FormCDMA1X_Header")), Form)
        SetMember(G, "FormCDMA1X_HeaderPtr", Header)
        Header.Show()
        Dim P As Form = CType(Activator.CreateInstance(G.Assembly.GetType("RadioComm.FormCDMA1X_4G_P2K1")), Form)
        SetMember(G, "FormCDMA1X_4G_P2K1Ptr", P)
        P.Show()
        ClearLog()
        Ctl(P, "UpDownAudLvl").Value = 9
        Click(P, "cmdSetAudLvl")
        Assert.Contains("Sending 'AUD_LVL' command with data '09'", CStr(Ctl(Header, "txtStatus").Text))
        Ctl(P, "ComboRQ").SelectedIndex = 4
        Reply("RQ", "0D", 8, "0102")
        Click(P, "cmdRQ")
        Assert.Equal({"P2K|AUD_LVL|09", "P2K|RQ|0D"}, Sent().Where(Function(L) L.StartsWith("P2K|") AndAlso L.Split("|"c)(1).ToUpper() = L.Split("|"c)(1)).ToArray())
        Assert.Equal("0102", Ctl(P, "txtRQ").Text)
    End Sub

End Class
