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
        Return CType(Ctl(F, "DataGridFileContents"), DataGridView).Rows.Cast(Of DataGridViewRow).Where(Function(R) Not R.IsNewRow AndAlso R.Cells(2).Value IsNot Nothing).Select(Function(R) String.Join("|", R.Cells(1).Value, R.Cells(2).Value, R.Cells(3).Value)).ToArray()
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

    ' The phone answers a paged FSAC command with Pages, one per request, then with Last: each answer
    ' is set when FileSystem.dll reports sending its request.
    Private Shared Sub Paged(ByVal Sub_ As String, ByVal Last As String, ByVal ParamArray Pages() As String)
        Dim Sends As Integer = 0
        Dim Lib018 As Type = ModuleType(AppDomain.CurrentDomain.GetAssemblies().Last(Function(A) A.GetName().Name = "FileSystem"), "ModuleGlobalVars")
        Dim Status As RichTextBox = GetMember(GetMember(Lib018, "FormMainPtr"), "txtStatus")
        AddHandler Status.TextChanged, Sub()
                                           If Status.Text.EndsWith("with data '" & Sub_ & "' to the radio...") Then
                                               Sends += 1
                                               Reply("OPCODE=004A", Sub_, 8, If(Sends <= Pages.Length, Pages(Sends - 1), Last))
                                           End If
                                       End Sub
    End Sub

    <Fact>
    Public Sub RefreshPhoneListsThePhoneFilesOfTheChosenFolder()
        Phone.SetCommMode("PSTUSB")
        BatchUi.Answers("FormProductSelection") = Sub(P)
                                                      Ctl(P, "ComboBoxProductSelection").SelectedIndex = 3
                                                      Click(P, "ButtonOk")
                                                  End Sub
        BatchUi.Answers("FormPhoneTree") = Sub(P)
                                               Dim Tree As TreeView = Ctl(P, "TreeViewPhone")
                                               Tree.SelectedNode = Tree.Nodes(0).Nodes.Cast(Of TreeNode).First(Function(N) N.Text = "b")
                                               Click(P, "ButtonOK")
                                           End Sub
        WithTool(Sub(F)
                     Ctl(F, "TabControlMain").SelectedIndex = 3
                     Reply("OPCODE=004A", "000A", 8, "")
                     Reply("OPCODE=004A", "0007", 8, "0002")
                     Dim Item As Func(Of String, String) = Function(N) Hx(N).PadRight(20, "0"c) & New String("0"c, 16) & "00010002" & "00000800"
                     Paged("0008", "00", "00000002" & Item("/a/") & Item("/a/b/c.bat") & Item("/a/b/d.txt"))
                     Click(F, "ButtonRefreshPhone")
                     Assert.Equal("a/b", Ctl(F, "TextBoxPhoneDirectory").Text)
                     Assert.Equal({"c.bat", "d.txt"}, CType(Ctl(F, "ListViewPhoneFileList"), ListView).Items.Cast(Of ListViewItem).Select(Function(I) I.Text))
                 End Sub)
        Assert.Empty(BatchUi.Messages)
    End Sub

    <Fact>
    Public Sub PlayRunsTheBatchFileOnThePhoneAndShowsItsResponses()
        ClearLog()
        Reply("BATCH", "", 9, "")
        Reply("POLL", "", 0, "0102030405")
        WithTool(Sub(F)
                     Ctl(F, "TabControlMain").SelectedIndex = 4
                     Ctl(F, "ComboBoxMacroFileName").Text = "a:/test.bat"
                     Click(F, "ButtonPlayMacro")
                     Assert.Equal("0102030405", Ctl(F, "RichTextBoxUnsolicitedResponses").Text)
                 End Sub)
        Assert.Contains(Sent(), Function(L) L.StartsWith("P2K|BATCH|0000") AndAlso L.Contains("0001" & String.Concat("a:/test.bat".Select(Function(C) "00" & Asc(C).ToString("X2"))) & "0000"))
    End Sub

End Class
