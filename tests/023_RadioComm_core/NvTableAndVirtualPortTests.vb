Imports System.Windows.Forms

' 023's NV/SEEM screen (Features > NV / SEEM) and the virtual port setting, through the
' running program (Start.Main) and the PhoneComm stand-in.
Public Class NvTableAndVirtualPortTests

    ' A user opens a one-item table (NV 0, 4 bytes), reads it from the phone over QC and saves it,
    ' each file named in the file dialog with a "/" path as Mono gives it.
    <Fact>
    Public Sub NvSeemReadsItemsOverQcAndSavesTheTable()
        Dim Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "rc_nv")
        Dim Table As String = IO.Path.Combine(Folder, "table.NVM"), Saved As String = IO.Path.Combine(Folder, "saved.NVM")
        IO.Directory.CreateDirectory(Folder)
        IO.File.WriteAllText(Table, "NV_ESN_I,0,0,4," & vbCrLf)
        IO.File.Delete(Saved)
        ' the phone echoes the item number, then its data and status
        PhoneQC.AddReply("NVRead", "0000", 8, "0000" & "78563412" & New String("0"c, 248) & "0000")
        Menu("MenuNVSEEM")
        Dim F As Form = GetMember(G, "FormSeemPtr")
        OnUi(Sub()
                 AnswerFileDialog(Table)
                 Click(F, "cmdTableOpen")
             End Sub)
        OnUi(Sub()
                 Ctl(F, "optSeemCommQC").Checked = True
                 Click(F, "cmdSEEMRead")
             End Sub)
        Assert.Equal("78563412", UiText(Function() Ctl(F, "DataGridSEEM")(0, 4)))
        OnUi(Sub()
                 AnswerFileDialog(Saved)
                 Click(F, "cmdTableSave")
             End Sub)
        Assert.Equal("NV_ESN_I,0,0,4,78563412,", IO.File.ReadAllText(Saved).Trim())
        OnUi(Sub() F.Close())
    End Sub

    <Fact>
    Public Sub DisabledVirtualPortIsKeptForTheNextStart()
        Dim F As Form = Main
        For Each Mode As String In {"QC", "P2K"}
            SetMember(G, "MasterMode", Mode)
            OnUi(Sub() F.GetType().GetMethod("SetVirtualPort").Invoke(F, {CShort(5)}))
        Next
        Menu("mnuDisableVirtualPort")
        ' the start turns the port on again unless both saved ports are 0
        Assert.Equal("0|0", Setting("VirtualPortQC") & "|" & Setting("VirtualPortP2K"))
        Assert.Equal("0|0", GetMember(G, "VirtualPortQC") & "|" & GetMember(G, "VirtualPortP2K"))
        Assert.False(Ctl(F, "mnuEnableVirtualPort").Checked)
    End Sub

End Class
