Imports System.Windows.Forms

' The CDMA1X pages whose buttons had no handler (PhoneT Tests, P2K 2) and Tests (P2K)'s Open Loop
' Power Set, each built as its tab builds it (the CDMA1X header and the page created, their Ptr
' fields set, the page shown), a button pressed with typed input, then what the PhoneComm stand-in
' received and what the page shows.
Public Class CdmaSetupPagesTests

    Private Shared ReadOnly Property G As Type
        Get
            Return Engine.GetType().Assembly.GetType("RadioComm.ModuleGlobalVariables")
        End Get
    End Property

    Private Header As Form

    Private Function Page(ByVal Name As String) As Form
        SetMember(G, "MA", 4)
        SetMember(G, "CommMode", 4)
        Header = CType(Activator.CreateInstance(G.Assembly.GetType("RadioComm.FormCDMA1X_Header")), Form)
        SetMember(G, "FormCDMA1X_HeaderPtr", Header)
        Dim P As Form = CType(Activator.CreateInstance(G.Assembly.GetType("RadioComm.FormCDMA1X_" & Name)), Form)
        If G.GetField("FormCDMA1X_" & Name & "Ptr") IsNot Nothing Then SetMember(G, "FormCDMA1X_" & Name & "Ptr", P)
        P.Show()
        ClearLog()
        Return P
    End Function

    ' The test commands sent, NV writes cut to their item.
    Private Function Cmds() As String()
        Return Sent().Where(Function(L) L.StartsWith("QC|") AndAlso Not L.Contains("Buffer") OrElse L.StartsWith("P2K|") AndAlso L.Split("|"c)(1).ToUpper() = L.Split("|"c)(1)).Select(Function(L) If(L.StartsWith("QC|NVWrite|"), Left(L, 17), L)).ToArray()
    End Function

    <Fact>
    Public Sub PhoneTTests1SetsUpTheSatDeviationOnTheTypedChannelPdmAndLevel()
        Dim P As Form = Page("PhoneT_Tests1")
        Ctl(P, "txtAudioChannel").Text = "383"
        Ctl(P, "txtPDM").Text = "300"
        Ctl(P, "UpDownSATDevLev").Value = 300
        Click(P, "cmdSetupSATDev")
        Assert.Equal({"QC|SetMode|0100", "QC|PhoneT_SetChannel|7F01", "QC|PhoneT_SetFM_RXAMute|01", "QC|PhoneT_SetFM_TXAMute|01",
                      "QC|PhoneT_SetPDMClose|04000000", "QC|PhoneT_SetPDM|02002C01", "QC|PhoneT_SetDVTOption|4C0400000000",
                      "QC|PhoneT_SetCompander|00", "QC|PhoneT_SetTxOn|", "QC|PhoneT_SetPARange|0100", "QC|NVWrite|940000",
                      "QC|NVWrite|7E003D", "QC|PhoneT_SetDVTOption|34082C010000", "QC|PhoneT_SetLNARange|0000"}, Cmds())
        Assert.Equal("383", Ctl(Header, "txtSetChannel").Text)
    End Sub

    <Fact>
    Public Sub P2K2ReadsASmartcardRecordFromTheTypedFields()
        Dim P As Form = Page("P2K2")
        Ctl(P, "optSmartRead").Checked = True
        Ctl(P, "txtSmartID").Text = "01"
        Ctl(P, "txtSmartFile").Text = "6F"
        Ctl(P, "txtSmartRecNum").Text = "01"
        Ctl(P, "txtSmartRecOffset").Text = "0000"
        Ctl(P, "txtSmartLength").Text = "0009"
        Reply("SMARTCARD", "00", 8, "083910")
        Click(P, "cmdSmartExecute")
        Assert.Equal({"P2K|SMARTCARD|00016F0100000009"}, Cmds())
        Assert.Equal("083910", Ctl(P, "txtSmartData").Text)
    End Sub

    ' The old CDMA header, whose buttons CP_MODE colours, is never made for the CDMA1X pages.
    <Fact>
    Public Sub P2KTestsSetsTheOpenLoopPowerChannelWithNoErrorBox()
        SetMember(G, "FormCDMA_HeaderPtr", Nothing)
        Dim P As Form = Page("P2K_Tests1")
        Ctl(P, "optPower1900").Checked = True
        Ctl(P, "txtPowerChan").Text = "600"
        ModalUi.Messages.Clear()
        Dim Boxes As New Timer With {.Interval = 100}
        AddHandler Boxes.Tick, Sub() ModalUi.AnswerBoxes()
        Boxes.Start()
        Click(P, "cmdPowerSet")
        Boxes.Stop()
        Assert.Empty(ModalUi.Messages)
        Assert.Equal({"P2K|CP_MODE|02", "P2K|LOAD_SYN|025800", "P2K|CARRIER|01"}, Cmds())
        Assert.Equal(2, GetMember(G, "CDMA_Cpmode"))
    End Sub

End Class
