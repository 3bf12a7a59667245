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

    ' A Create Variable row whose offset and size hold the bytes 29 and 2C (")" and ",") is shown
    ' and read back into the editor whole; a variable reference left without ")" is kept as text.
    <Fact>
    Public Sub CreateVariableAndUnclosedReferenceLinesReadBack()
        WithTool(Sub(F)
                     Ctl(F, "ComboBoxAction").Text = "Create Variable"
                     Ctl(F, "TextBoxBufferASCII").Text = "buf"
                     Ctl(F, "TextBoxOffsetHex").Text = "29"
                     Ctl(F, "TextBoxSizeHex").Text = "2C"
                     Ctl(F, "TextBoxNewVariableNameASCII").Text = "x"
                     Click(F, "ButtonAcceptChanges")
                     Assert.Equal({"000E|1008|28246275662C0029002C2978"}, GridRows(F))
                     Assert.Equal("($buf,0029002C)x", CType(Ctl(F, "DataGridViewConversionContents"), DataGridView).Rows(0).Cells(2).Value)
                     Ctl(F, "ComboBoxAction").Text = "Add Comment"
                     Invoke(Ctl(F, "DataGridFileContents"), "OnClick", EventArgs.Empty)
                     Assert.Equal({"Create Variable", "buf", "0029", "002C", "x"}, {"ComboBoxAction", "TextBoxBufferASCII", "TextBoxOffsetHex", "TextBoxSizeHex", "TextBoxNewVariableNameASCII"}.Select(Function(N) CStr(Ctl(F, N).Text)))
                     Ctl(F, "ComboBoxAction").Text = "Return"
                     Ctl(F, "TextBoxReturnData").Text = "01($VAR"
                     Click(F, "ButtonAcceptChanges")
                     Assert.Equal({"0008|100B|012824564152"}, GridRows(F))
                 End Sub)
        Assert.Empty(ModalUi.Messages)
    End Sub

    ' Also with a single file on the phone (the search's first entry).
    <Theory>
    <InlineData("/a/,/a/b/c.bat,/a/b/d.txt", "c.bat,d.txt")>
    <InlineData("/a/b/c.bat", "c.bat")>
    Public Sub RefreshPhoneListsThePhoneFilesOfTheChosenFolder(ByVal PhoneFiles As String, ByVal Listed As String)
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
                     ReplyFile("OPCODE=004A|000A|8|", "OPCODE=004A|0007|8|0002", "OPCODE=004A|0008|8|00000002" & String.Concat(PhoneFiles.Split(","c).Select(Item)), "OPCODE=004A|0008|8|00")
                     Click(F, "ButtonRefreshPhone")
                     Assert.Equal("a/b", Ctl(F, "TextBoxPhoneDirectory").Text)
                     Assert.Equal(Listed.Split(","c), CType(Ctl(F, "ListViewPhoneFileList"), ListView).Items.Cast(Of ListViewItem).Select(Function(I) I.Text))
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

    ' Values beyond 32 bits take 64 binary digits and come back, a negative one as its two's
    ' complement.
    <Fact>
    Public Sub BinaryConversionsKeep64BitValues()
        WithTool(Sub(F)
                     Dim Conv As Type = ModuleType(F.GetType().Assembly, "ModuleConversions")
                     For Each V As Long In {5000000000, -5000000000}
                         Dim Bits As String = Invoke(Conv, "Dec2Bin", V)
                         Assert.Equal(Convert.ToString(V, 2).PadLeft(64, "0"c), Bits)
                         Assert.Equal(V, CLng(Invoke(Conv, "Bin2Dec", Bits)))
                     Next
                 End Sub)
        Assert.Empty(ModalUi.Messages)
    End Sub

End Class
