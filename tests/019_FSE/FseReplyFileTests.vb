Imports System.Windows.Forms

' FSE with a phone that its reply file alone describes (no test hook, no AddReply).
Partial Public Class FseTests

    ' The phone holds folders b and d under a; a PC file dragged from the PC list onto folder d
    ' is written to the phone (the PC list shows the files of the PC folder clicked).
    <Fact>
    Public Sub DraggingAPcFileToAPhoneFolderCopiesIt()
        Dim Folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "fse" & Guid.NewGuid.ToString("N"))).FullName
        IO.File.WriteAllText(IO.Path.Combine(Folder, "e.txt"), "Hi")
        ModalUi.Answers("FormFileProperties") = Sub(P) Click(P, "ButtonOk")
        WithFse(Sub(F)
                    Phone.SetCommMode("PSTUSB")
                    Click(F, "RadioButtonP2k")
                    Dim Tree As String = "OPCODE=004A|0008|8|" & Listing("/a/", "/a/b/c.txt", "/a/d/f.txt")
                    ReplyFile("OPCODE=004A|000A|8|", "OPCODE=004A|0007|8|0002", Tree, "OPCODE=004A|0008|8|00", Tree, "OPCODE=004A|0008|8|00")
                    Click(F, "ButtonReadFiles")
                    Dim PhoneTree As TreeView = Ctl(F, "TreeViewPhone")
                    Assert.Equal({"b", "d"}, PhoneTree.Nodes(0).Nodes.Cast(Of TreeNode).Select(Function(N) N.Text))
                    Dim PC As TreeView = Ctl(F, "TreeViewPC")
                    For Each Part As String In Folder.Trim("/"c).Split("/"c)
                        Invoke(F, "TreeViewPC_Click", PC, EventArgs.Empty)
                        PC.SelectedNode = PC.SelectedNode.Nodes.Cast(Of TreeNode).Single(Function(N) N.Text = Part)
                    Next
                    Dim List As ListView = Ctl(F, "ListViewPC")
                    Assert.Equal("e.txt", List.Items.Cast(Of ListViewItem).Single().Text)
                    Dim At As Drawing.Rectangle = List.Items(0).Bounds
                    Invoke(F, "ListViewPC_MouseDown", List, New MouseEventArgs(MouseButtons.Left, 1, At.X + 2, At.Y + 2, 0))
                    Invoke(F, "ListViewPC_ItemDrag", List, New ItemDragEventArgs(MouseButtons.Left, List.Items(0)))
                    PhoneTree.SelectedNode = PhoneTree.Nodes(0).Nodes(1)
                    ClearLog()
                    Dim Below As Integer = CType(Ctl(F, "ListViewPhone"), ListView).Height - 2
                    Invoke(F, "ListViewPhone_MouseUp", Ctl(F, "ListViewPhone"), New MouseEventArgs(MouseButtons.Left, 1, 1, Below, 0))
                End Sub)
        Assert.Contains("P2K|OPCODE=004A|0002000000024869", Sent())
        Assert.Contains(Sent(), Function(L) L.StartsWith("P2K|OPCODE=004A|0000") AndAlso L.EndsWith(Hx("/a/d/e.txt")))
        Assert.Empty(ModalUi.Messages)
    End Sub

End Class
