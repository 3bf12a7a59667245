Imports System.Windows.Forms

' 019_FSE as RadioComm starts it (ClassEngine.LoadDll + ClassStartUp.Initialize(Engine)); all phone
' file access goes through 018's FileSystem.dll, which FSE loads from RadioComm's folder.
Public Class FseTests
    Implements IDisposable

    ' The reply file a test wrote goes with it.
    Public Sub Dispose() Implements IDisposable.Dispose
        ReplyFile()
    End Sub

    Private Shared Function Hx(ByVal Text As String) As String
        Return String.Concat(Text.Select(Function(C) Asc(C).ToString("X2")))
    End Function

    ' Starts FSE and runs Steps on its open form; the user picks model 3G when asked.
    Friend Shared Sub WithFse(ByVal Steps As Action(Of Form))
        ModalUi.Answers("FormProductSelection") = Sub(P)
                                                      Ctl(P, "ComboBoxProductSelection").SelectedIndex = 3
                                                      Click(P, "ButtonOk")
                                                  End Sub
        ModalUi.Run(Sub()
                        Dim StartUp As Object = Engine.LoadDll(AppsDir, "FSE.dll", "ClassStartUp")
                        Dim Asm As Reflection.Assembly = StartUp.GetType().Assembly
                        ModalUi.WhileModal(Sub() StartUp.Initialize(Engine), Sub() Steps(GetMember(ModuleType(Asm, "ModuleGlobalVariables"), "FormFSEPtr")))
                    End Sub)
    End Sub

    ' A listing page: 4-byte header, then per file its name (zero-padded to one width), 8 zero
    ' bytes, attribute, owner, size.
    Private Shared Function Listing(ByVal ParamArray Files() As String) As String
        Dim Width As Integer = Files.Max(Function(F) F.Length) * 2
        Return "00000002" & String.Concat(Files.Select(Function(F, I) Hx(F).PadRight(Width, "0"c) & New String("0"c, 16) & "0001" & "0002" & (I + 12).ToString("X8")))
    End Function

    ' Mode P2K, Read Files: the reply file has the phone list its folder /a/ (first, as a volume
    ' lists itself), /a/b/c.txt and /a/b/d.txt, a page and the end reply "00"; More follows.
    Private Shared Sub ReadPhone(ByVal F As Form, ByVal ParamArray More() As String)
        Phone.SetCommMode("PSTUSB")
        Click(F, "RadioButtonP2k")
        ReplyFile({"OPCODE=004A|000A|8|", "OPCODE=004A|0007|8|0002", "OPCODE=004A|0008|8|" & Listing("/a/", "/a/b/c.txt", "/a/b/d.txt"), "OPCODE=004A|0008|8|00"}.Concat(More).ToArray())
        Click(F, "ButtonReadFiles")
    End Sub

    ' Folder b chosen in the phone tree, then a mouse press on its file Item.
    Private Shared Sub PickPhoneFile(ByVal F As Form, ByVal Item As Integer)
        Dim Tree As TreeView = Ctl(F, "TreeViewPhone")
        Tree.SelectedNode = Tree.Nodes(0).Nodes(0)
        Dim List As ListView = Ctl(F, "ListViewPhone")
        Dim At As Drawing.Rectangle = List.Items(Item).Bounds
        Invoke(F, "ListViewPhone_MouseDown", List, New MouseEventArgs(MouseButtons.Left, 1, At.X + 2, At.Y + 2, 0))
    End Sub

    ' The PC tree opened down to Folder, one click and choice a level, as a user does.
    Private Shared Sub OpenPcFolder(ByVal F As Form, ByVal Folder As String)
        Dim PC As TreeView = Ctl(F, "TreeViewPC")
        For Each Part As String In Folder.Trim("/"c).Split("/"c)
            Invoke(F, "TreeViewPC_Click", PC, EventArgs.Empty)
            PC.SelectedNode = PC.SelectedNode.Nodes.Cast(Of TreeNode).Single(Function(N) N.Text = Part)
        Next
    End Sub

    <Fact>
    Public Sub ReadFilesListsThePhoneFoldersAndFiles()
        ClearLog()
        WithFse(Sub(F)
                    ReadPhone(F)
                    Assert.Equal("Pritatro Directories (3 files)", Ctl(F, "LabelPhoneFolders").Text)
                    Dim Tree As TreeView = Ctl(F, "TreeViewPhone")
                    Assert.Equal("a", Tree.Nodes(0).Text)
                    Assert.Equal("b", Tree.Nodes(0).Nodes(0).Text)
                End Sub)
        Assert.Contains("P2K|OPCODE=004A|0008", Sent())
        Assert.Empty(ModalUi.Messages)
    End Sub

    ' A phone that lists one file and not its folder: that file is the search's first and only entry.
    <Fact>
    Public Sub ReadFilesListsASingleFile()
        WithFse(Sub(F)
                    Phone.SetCommMode("PSTUSB")
                    Click(F, "RadioButtonP2k")
                    ReplyFile("OPCODE=004A|000A|8|", "OPCODE=004A|0007|8|0002", "OPCODE=004A|0008|8|" & Listing("/a/b/c.txt"), "OPCODE=004A|0008|8|00")
                    Click(F, "ButtonReadFiles")
                    Dim Tree As TreeView = Ctl(F, "TreeViewPhone")
                    Tree.SelectedNode = Tree.Nodes(0).Nodes(0)
                    Assert.Equal({"c.txt"}, CType(Ctl(F, "ListViewPhone"), ListView).Items.Cast(Of ListViewItem).Select(Function(I) I.Text))
                End Sub)
        Assert.Empty(ModalUi.Messages)
    End Sub

    <Fact>
    Public Sub QcModeListsTheQcFileSystem()
        Phone.SetCommMode("PSTUSBMODEM")
        ClearLog()
        Dim Times As String = New String("0"c, 24)
        WithFse(Sub(F)
                    Click(F, "RadioButtonQC")
                    Reply("RawData", "4B13", 8, "4B1300000000000000000000")
                    Reply("RawData", "4B130B00" & Hx("/") & "00", 8, "4B130B000100000000000000")
                    Reply("RawData", "4B130B00" & Hx("/d") & "00", 8, "4B130B000200000000000000")
                    Reply("RawData", "4B130C000100000001000000", 8, "4B130C00010000000100000000000000" & "00000000A481000005000000" & Times & Hx("x.txt") & "00")
                    Reply("RawData", "4B130C000100000002000000", 8, "4B130C00010000000200000000000000" & "01000000ED41000000000000" & Times & Hx("d") & "00")
                    Click(F, "ButtonReadFiles")
                    Assert.Equal("QualComm Directories (1 files)", Ctl(F, "LabelPhoneFolders").Text)
                    Assert.Equal("d", CType(Ctl(F, "TreeViewPhone"), TreeView).Nodes(0).Nodes(0).Text)
                End Sub)
        Assert.Contains("QC|RawData|4B130C000200000001000000", Sent())
        Assert.Empty(ModalUi.Messages)
    End Sub

    <Fact>
    Public Sub DeleteRemovesThePhoneFileAfterConfirmation()
        WithFse(Sub(F)
                    ' after the delete the phone lists its files again
                    ReadPhone(F, "OPCODE=004A|0008|8|" & Listing("/a/", "/a/b/d.txt"), "OPCODE=004A|0008|8|00")
                    PickPhoneFile(F, 0)
                    Assert.Equal("c.txt d.txt", String.Join(" ", CType(Ctl(F, "ListViewPhone"), ListView).Items.Cast(Of ListViewItem).Select(Function(I) I.Text)))
                    Reply("OPCODE=004A", "0005", 8, "00")
                    ClearLog()
                    ModalUi.Confirm = True
                    Ctl(F, "MenuItemLV_Delete").PerformClick()
                    Assert.Equal("Are you sure you want to delete the file " & vbCrLf & vbCrLf & "a/b/c.txt.", ModalUi.Messages.Single())
                End Sub)
        Assert.Contains("P2K|OPCODE=004A|0005" & Hx("/a/b/c.txt"), Sent())
    End Sub

    <Fact>
    Public Sub DraggingAPhoneFileToAPcFolderCopiesIt()
        Dim Folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "fse" & Guid.NewGuid.ToString("N"))).FullName
        WithFse(Sub(F)
                    ' the phone's file c.txt reads "Hi" in one page, then the end reply "08"
                    ReadPhone(F, "OPCODE=004A|000100000400|8|4869", "OPCODE=004A|000100000400|8|08")
                    Dim PC As TreeView = Ctl(F, "TreeViewPC")
                    For Each Part As String In Folder.Trim("/"c).Split("/"c)
                        PC.SelectedNode = PC.SelectedNode.Nodes.Cast(Of TreeNode).Single(Function(N) N.Text = Part)
                    Next
                    PickPhoneFile(F, 0)
                    Reply("OPCODE=004A", "0000FFFFFFFF", 8, "00")
                    Reply("OPCODE=004A", "0004", 8, "00")
                    ClearLog()
                    Invoke(F, "ListViewPC_MouseUp", Ctl(F, "ListViewPC"), New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
                End Sub)
        Assert.Contains("P2K|OPCODE=004A|0000FFFFFFFF" & Hx("/a/b/c.txt"), Sent())
        Assert.Equal("Hi", IO.File.ReadAllText(IO.Path.Combine(Folder, "c.txt")))
        Assert.Empty(ModalUi.Messages)
    End Sub

    ' Copy from the phone file's menu, then Paste from the menu of a right-click on blank PC list
    ' space: under Mono the menu comes before MouseUp, so Paste finds its target itself.
    <Fact>
    Public Sub PastingAPhoneFileFromThePcListMenuCopiesIt()
        Dim Folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "fse" & Guid.NewGuid.ToString("N"))).FullName
        WithFse(Sub(F)
                    ReadPhone(F, "OPCODE=004A|000100000400|8|4869", "OPCODE=004A|000100000400|8|08", "OPCODE=004A|0000FFFFFFFF|8|00", "OPCODE=004A|0004|8|00")
                    OpenPcFolder(F, Folder)
                    PickPhoneFile(F, 0)
                    Click(F, "MenuItemLV_Copy")
                    Dim List As ListView = Ctl(F, "ListViewPC")
                    Invoke(F, "ListViewPC_MouseDown", List, New MouseEventArgs(MouseButtons.Right, 1, 1, List.Height - 2, 0))
                    ' the control the right-click opened the menu on, as Mono's ContextMenu.Show keeps it
                    SetMember(List.ContextMenu, "src_control", List)
                    Click(F, "MenuItemLVPaste")
                End Sub)
        Assert.Equal("Hi", IO.File.ReadAllText(IO.Path.Combine(Folder, "c.txt")))
        Assert.Empty(ModalUi.Messages)
    End Sub

    ' A paste uses up the Copy; a new Copy offers a PC folder item's Paste again.
    <Fact>
    Public Sub AFolderItemPastesAgainAfterANewCopy()
        Dim Folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "fse" & Guid.NewGuid.ToString("N"), "x")).Parent.FullName
        WithFse(Sub(F)
                    ' after the paste the phone lists its files again
                    ReadPhone(F, "OPCODE=004A|0008|8|" & Listing("/a/", "/a/b/c.txt", "/a/b/d.txt"), "OPCODE=004A|0008|8|00", "OPCODE=004A|000100000400|8|4869", "OPCODE=004A|000100000400|8|08", "OPCODE=004A|000100000400|8|596F", "OPCODE=004A|000100000400|8|08", "OPCODE=004A|0000FFFFFFFF|8|00", "OPCODE=004A|0004|8|00")
                    Dim List As ListView = Ctl(F, "ListViewPC")
                    For Each File As Integer In {0, 1}
                        ' a paste shows the PC drives again
                        OpenPcFolder(F, Folder)
                        PickPhoneFile(F, File)
                        Click(F, "MenuItemLV_Copy")
                        Dim At As Drawing.Rectangle = List.Items(0).Bounds
                        Invoke(F, "ListViewPC_MouseDown", List, New MouseEventArgs(MouseButtons.Right, 1, At.X + 2, At.Y + 2, 0))
                        SetMember(List.ContextMenu, "src_control", List)
                        Assert.True(Ctl(F, "MenuItemLV_Paste").Enabled)
                        Click(F, "MenuItemLV_Paste")
                    Next
                End Sub)
        Assert.Equal("Yo", IO.File.ReadAllText(IO.Path.Combine(Folder, "x", "d.txt")))
        Assert.Empty(ModalUi.Messages)
    End Sub

    <Fact>
    Public Sub CommandTimeoutMenuSetsTheDriverAndIsKept()
        ClearLog()
        WithFse(Sub(F) Ctl(F, "MenuCmdTimeout5").PerformClick())
        Assert.Contains("P2K|SetCmdTimeout|5", Sent())
        Assert.Equal("5", GetSetting("FSE", "Settings", "CommandTimeout"))
    End Sub

End Class
