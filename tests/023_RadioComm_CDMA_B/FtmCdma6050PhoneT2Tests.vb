Imports System.Windows.Forms

' MSM 6050's "FTM CDMA" page (FormCDMA1X_FTM1_6050) and PhoneT 2's NV Write, each in its family as
' FormMDIMain.formMDIMain_Load lists it (header, pages and tab created, their Ptr fields set), the
' page shown by its tab, a button pressed with typed input, then what the PhoneComm stand-in
' received and what the page shows.
Public Class FtmCdma6050PhoneT2Tests

    Private Shared ReadOnly Property G As Type
        Get
            Return Engine.GetType().Assembly.GetType("RadioComm.ModuleGlobalVariables")
        End Get
    End Property

    Private Header As Form

    Private Function Family(ByVal Pages As String) As Form
        SetMember(G, "MA", 4)
        SetMember(G, "CommMode", 4)
        Header = CType(Activator.CreateInstance(G.Assembly.GetType("RadioComm.FormCDMA1X_Header")), Form)
        SetMember(G, "FormCDMA1X_HeaderPtr", Header)
        Header.Show()
        SetMember(G, "FormRCUpdatesPtr", Activator.CreateInstance(G.Assembly.GetType("RadioComm.FormRCUpdates")))
        Dim F As Form = Nothing
        For Each N As String In ("Diag1 Diag3 FTM16 FTM2 FTM4 FTM5 FTM_Tests1 P2K1 P2K2 P2K3 P2K_Tests1 " & Pages).Split(" "c)
            F = CType(Activator.CreateInstance(G.Assembly.GetType("RadioComm.FormCDMA1X_" & N)), Form)
            SetMember(G, "FormCDMA1X_" & N & "Ptr", F)
        Next
        F.Show()
        ClearLog()
        Return F
    End Function

    Private Function Cmds() As String()
        Return Sent().Where(Function(L) L.StartsWith("QC|") AndAlso Not L.Contains("Buffer")).ToArray()
    End Function

    <Fact>
    Public Sub FtmCdmaShownFirstHasItsNVListAndReadsTheChosenAdcChannel()
        Dim T As Form = Family("FTM1_6050 6050_Tab")
        Invoke(T, "TabMain_Click", Ctl(T, "TabMain"), EventArgs.Empty)
        Dim P As Form = GetMember(G, "FormCDMA1X_FTM1_6050Ptr")
        Assert.True(P.Visible)
        Assert.True(Ctl(P, "comboNVAccess").Items.Contains("453, NV_FTM_MODE_I"))
        ReplyFile("FTM_GET_ADC_VAL|05|8|00003412")
        Try
            Ctl(P, "comboGetADCVal").SelectedIndex = 5
            Click(P, "cmdGetADC")
        Finally
            ReplyFile()
        End Try
        Assert.Equal({"QC|FTM_GET_ADC_VAL|05000000"}, Cmds())
        Assert.Equal("4660", Ctl(P, "txtADC").Text)
        Assert.Contains("Returned from radio: 000034127E", CStr(Ctl(Header, "txtStatus").Text))
    End Sub

    ' A typed Tx AGC or TRK Lo value is sent at once; moving a bar sets its box and sends nothing.
    <Fact>
    Public Sub FtmCdmaSendsATypedPdmValueAndABarSetsItsBox()
        Dim P As Form = Family("FTM1_6050")
        CType(Ctl(P, "UpDownSetTxAGC"), NumericUpDown).Value = 300
        Ctl(P, "TrackBarTRKLo").Value = 100
        Invoke(P, "TrackBarTRKLo_Scroll", Ctl(P, "TrackBarTRKLo"), EventArgs.Empty)
        Assert.Equal(100D, CType(Ctl(P, "UpDownSetTRKLo"), NumericUpDown).Value)
        CType(Ctl(P, "UpDownSetTRKLo"), NumericUpDown).Value = 101
        Assert.Equal({"QC|FTM_SET_PDM|02002C01", "QC|FTM_SET_PDM|04006500"}, Cmds())
    End Sub

    <Fact>
    Public Sub PhoneT2WritesTheTypedBytesToTheNVItemPickedAndRestarts()
        Dim T As Form = Family("FTM1 PhoneT1 PhoneT2 PhoneT_Tests1 510x_Tab")
        Ctl(T, "TabMain").SelectedIndex = 1
        Dim P As Form = GetMember(G, "FormCDMA1X_PhoneT2Ptr")
        Assert.True(P.Visible)
        Assert.True(Ctl(P, "comboNVAccess").Items.Contains("85, NV_SPC_I"))
        Ctl(P, "comboNVAccess").SelectedIndex = Ctl(P, "comboNVAccess").Items.IndexOf("85, NV_SPC_I")
        Ctl(P, "txtNVData").Text = "313233343536"
        Click(P, "cmdWriteNVData")
        Assert.Equal({"QC|NVWrite|5500313233343536" & New String("0"c, 248), "QC|ChangeMode|0200"}, Cmds())
        Assert.Equal(GetMember(G, "ButtonColorGreen"), Ctl(P, "cmdWriteNVData").BackColor)
    End Sub

    ' QSC 60x5: the memory addresses saved in an earlier session are still there when Diag Memory is
    ' first shown; the family's first tab shown before does not write the empty boxes over them.
    <Fact>
    Public Sub QSC60x5DiagMemoryShowsTheAddressesSavedBefore()
        SaveSetting("RadioComm", "Settings", "MEMORYADDRESS1", "00401000")
        Dim T As Form = Family("FTM1 FTM6 FTM8 FTM10 P2K5 60x5_Tab")
        Invoke(T, "TabMain_Click", Ctl(T, "TabMain"), EventArgs.Empty)
        Dim Tabs As TabControl = Ctl(T, "TabMain")
        Tabs.SelectedTab = Tabs.TabPages.Cast(Of TabPage)().First(Function(Tp) Tp.Text = "Diag Memory")
        Dim P As Form = GetMember(G, "FormCDMA1X_Diag3Ptr")
        Assert.True(P.Visible)
        Assert.Equal("00401000", Ctl(P, "txtAddress1").Text)
    End Sub

End Class
