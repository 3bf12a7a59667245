Imports System.Windows.Forms

' 025_TCMDBatchAppTool as RadioComm's applet: ClassEngine.LoadDll + ClassStartUp.Initialize(Engine)
' (Applications/TCMD_Batch_App_Tool.dll), phone access through 018's FileSystem.dll.
Public Class BatchToolTests
    Implements IDisposable

    ' The reply file a test wrote goes with it.
    Public Sub Dispose() Implements IDisposable.Dispose
        ReplyFile()
    End Sub

    Private Shared Function Hx(ByVal Text As String) As String
        Return String.Concat(Text.Select(Function(C) Asc(C).ToString("X2")))
    End Function

    Private Shared Sub WithTool(ByVal Steps As Action(Of Form))
        ModalUi.Run(Sub()
                        Dim StartUp As Object = Engine.LoadDll(AppsDir, "TCMD_Batch_App_Tool.dll", "ClassStartUp")
                        Dim Asm As Reflection.Assembly = StartUp.GetType().Assembly
                        ModalUi.WhileModal(Sub() StartUp.Initialize(Engine), Sub() Steps(GetMember(ModuleType(Asm, "ModuleGlobalVariables"), "FormMainPtr")))
                    End Sub)
    End Sub

    Private Shared Function GridRows(ByVal F As Form) As String()
        Return CType(Ctl(F, "DataGridFileContents"), DataGridView).Rows.Cast(Of DataGridViewRow).Where(Function(R) Not R.IsNewRow AndAlso R.Cells(2).Value IsNot Nothing).Select(Function(R) String.Join("|", R.Cells(1).Value, R.Cells(2).Value, R.Cells(3).Value)).ToArray()
    End Function

    <Fact>
    Public Sub EditedLinesAreSavedAndLoadBack()
        Dim File As String = IO.Path.Combine(IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "bt" & Guid.NewGuid.ToString("N"))).FullName, "batch.bat")
        WithTool(Sub(F)
                     Ctl(F, "ComboBoxAction").Text = "Add Comment"
                     Ctl(F, "TextBoxCommentString").Text = "Hi"
                     Click(F, "ButtonAcceptChanges")
                     Assert.Equal({"0004|1100|4869"}, GridRows(F))
                     AnswerFileDialog(File)
                     Click(F, "ButtonSave")
                     Click(F, "ButtonNewBatchFile")
                     Assert.Empty(GridRows(F))
                     AnswerFileDialog(File)
                     Click(F, "ButtonOpenBatchFile")
                     Assert.Equal({"0004|1100|4869"}, GridRows(F))
                 End Sub)
        Assert.Empty(ModalUi.Messages)
    End Sub

    <Fact>
    Public Sub RefreshPhoneListsThePhoneFilesOfTheChosenFolder()
        Phone.SetCommMode("PSTUSB")
        ModalUi.Answers("FormProductSelection") = Sub(P)
                                                      Ctl(P, "ComboBoxProductSelection").SelectedIndex = 3
                                                      Click(P, "ButtonOk")
                                                  End Sub
        ModalUi.Answers("FormPhoneTree") = Sub(P)
                                               Dim Tree As TreeView = Ctl(P, "TreeViewPhone")
                                               Tree.SelectedNode = Tree.Nodes(0).Nodes.Cast(Of TreeNode).First(Function(N) N.Text = "b")
                                               Click(P, "ButtonOK")
                                           End Sub
        WithTool(Sub(F)
                     Ctl(F, "TabControlMain").SelectedIndex = 3
                     Dim Item As Func(Of String, String) = Function(N) Hx(N).PadRight(20, "0"c) & New String("0"c, 16) & "00010002" & "00000800"
                     ReplyFile("OPCODE=004A|000A|8|", "OPCODE=004A|0007|8|0002", "OPCODE=004A|0008|8|00000002" & Item("/a/") & Item("/a/b/c.bat") & Item("/a/b/d.txt"), "OPCODE=004A|0008|8|00")
                     Click(F, "ButtonRefreshPhone")
                     Assert.Equal("a/b", Ctl(F, "TextBoxPhoneDirectory").Text)
                     Assert.Equal({"c.bat", "d.txt"}, CType(Ctl(F, "ListViewPhoneFileList"), ListView).Items.Cast(Of ListViewItem).Select(Function(I) I.Text))
                 End Sub)
        Assert.Empty(ModalUi.Messages)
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
