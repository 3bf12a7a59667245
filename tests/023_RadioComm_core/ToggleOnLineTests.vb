' Settings > Toggle On/Off Line outside RS232 mode: the COM port is opened only for the toggle.
Public Class ToggleOnLineTests

    <Fact>
    Public Sub ToggleInPstUsbModeLeavesTheUsbLinkWorking()
        Menu("MenuPSTUSB")
        ClearLog()
        Menu("MenuToggleOnOff")
        Assert.Contains("P2K|CloseComPort|", Sent())
        ' the next command goes over the USB link and passes (6: no data)
        Dim Args() As Object = {"VERSION", 0, "", "", True}
        OnUi(Sub() Invoke(G.Assembly.GetType("RadioComm.Comm_P2K"), "CommP2K", Args))
        Assert.Equal(6, Args(1))
    End Sub

End Class
