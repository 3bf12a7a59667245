Imports System.Windows.Forms

' 025_TCMDBatchAppTool as RadioComm's applet: ClassEngine.LoadDll + ClassStartUp.Initialize(Engine)
' (Applications/TCMD_Batch_App_Tool.dll), phone access through 018's FileSystem.dll.
Public Class BatchToolTests

    Private Shared Function Hx(ByVal Text As String) As String
        Return String.Concat(Text.Select(Function(C) Asc(C).ToString("X2")))
    End Function

    Private Shared Sub WithTool(ByVal Steps As Action(Of Form))
        BatchUi.Run(Sub()
                        Dim StartUp As Object = Engine.LoadDll(AppsDir, "TCMD_Batch_App_Tool.dll", "ClassStartUp")
                        Dim Asm As Reflection.Assembly = StartUp.GetType().Assembly
                        BatchUi.WhileModal(Sub() StartUp.Initialize(Engine), Sub() Steps(GetMember(ModuleType(Asm, "ModuleGlobalVariables"), "FormMainPtr")))
                    End Sub)
    End Sub

    ' The file dialog that Click opens is answered with File (as a user typing its name).
    Private Shared Sub ClickWithFile(ByVal F As Form, ByVal Button As String, ByVal Dialog As String, ByVal File As String)
        Dim T As New Timer With {.Interval = 300}
        AddHandler T.Tick, Sub()
                               Dim Box As Form = Application.OpenForms.Cast(Of Form).LastOrDefault()
                               If Box Is F Then Return
                               T.Stop()
                               GetMember(ModuleType(F.GetType().Assembly, "ModuleGlobalVariables"), Dialog).FileName = File
                               Box.Close()
                           End Sub
        T.Start()
        Click(F, Button)
    End Sub

    Private Shared Function GridRows(ByVal F As Form) As String()
        Return CType(Ctl(F, "DataGridFileContents"), DataGridView).Rows.Cast(Of DataGridViewRow).Where(Function(R) Not R.IsNewRow AndAlso R.Cells(2).Value IsNot Nothing).Select(Function(R) R.Cells(1).Value & "|" & R.Cells(2).Value & "|" & R.Cells(3).Value).ToArray()
    End Function

    <Fact>
    Public Sub EditedLinesAreSavedAndLoadBack()
        Dim File As String = IO.Path.Combine(IO.Path.GetTempPath(), "bt" & Guid.NewGuid.ToString("N") & ".bat")
        WithTool(Sub(F)
                     Ctl(F, "ComboBoxAction").Text = "Add Comment"
                     Ctl(F, "TextBoxCommentString").Text = "Hi"
                     Click(F, "ButtonAcceptChanges")
                     Assert.Equal({"0004|1100|4869"}, GridRows(F))
                     ClickWithFile(F, "ButtonSave", "SaveFileDialogPtr", File)
                     Click(F, "ButtonNewBatchFile")
                     Assert.Empty(GridRows(F))
                     ClickWithFile(F, "ButtonOpenBatchFile", "OpenFileDialogPtr", File)
                     Assert.Equal({"0004|1100|4869"}, GridRows(F))
                 End Sub)
        Assert.Empty(BatchUi.Messages)
    End Sub

End Class
