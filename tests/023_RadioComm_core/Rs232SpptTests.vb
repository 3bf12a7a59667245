Imports System.Windows.Forms

' Settings > RS232 with SPPT included: a page's command goes out and its frames print,
' through the running program (Start.Main) and the PhoneComm stand-in.
Public Class Rs232SpptTests

    <Fact>
    Public Sub OneByteCommandOverRs232WithSpptPrintsItsHeaderDataAndReply()
        Dim F As Form = Main
        Dim Baud As String = Setting("BaudRate")
        Menu("MenuRS232")
        Menu("MenuItemIncludeSPPT")
        Menu("MenuCmdFormatP2K")
        Menu("mnuMainMAGSM")
        ReplyFile("EGPM|01|6|A5")
        Messages.Clear()
        Try
            OnUi(Sub() Click(GetMember(G, "FormGSM_1Ptr"), "cmdEGPMEnable"))
        Finally
            ReplyFile()
            Menu("MenuPSTUSB")
            ' leaving RS232 saves the baud rate as 0 (SetupCommPort's parameter): later tests get
            ' the one saved before
            SaveSetting("RadioComm", "Settings", "BaudRate", Baud)
        End Try
        Dim Status As String = UiText(Function() Ctl(GetMember(G, "FormGSM_HeaderPtr"), "txtStatus").Text).Replace(vbCr, "")
        Assert.Matches("TC Send Header: [0-9A-F]{4}000000000001\nTC Send Data: 01\n", Status)
        Assert.Matches("TC Receive Header: 8[0-9A-F]{3}000000000001\nTC Receive Data: A5\n", Status)
        Assert.Contains("EGPM ==>SUCCESSFUL", Status)
        Assert.Equal("", String.Join(vbLf, Messages))
    End Sub

End Class
