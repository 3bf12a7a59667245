Partial Public Class FormFSE
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormFSE))
        Me.ImageListTree = New System.Windows.Forms.ImageList(Me.components)
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.MainMenuFSE = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItemSettings = New System.Windows.Forms.MenuItem
        Me.MenuItemSeperator4 = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.MenuCmdTimeout1 = New System.Windows.Forms.MenuItem
        Me.MenuCmdTimeout3 = New System.Windows.Forms.MenuItem
        Me.MenuCmdTimeout5 = New System.Windows.Forms.MenuItem
        Me.MenuCmdTimeout10 = New System.Windows.Forms.MenuItem
        Me.MenuCmdTimeout15 = New System.Windows.Forms.MenuItem
        Me.MenuCmdTimeout20 = New System.Windows.Forms.MenuItem
        Me.MenuCmdTimeout30 = New System.Windows.Forms.MenuItem
        Me.MenuCmdTimeoutUser = New System.Windows.Forms.MenuItem
        Me.MnuDirectoryTree = New System.Windows.Forms.MenuItem
        Me.MnuCollapseAll = New System.Windows.Forms.MenuItem
        Me.MnuRefresh = New System.Windows.Forms.MenuItem
        Me.MenuItemViews = New System.Windows.Forms.MenuItem
        Me.MenuItemTiles = New System.Windows.Forms.MenuItem
        Me.MenuItemIcons = New System.Windows.Forms.MenuItem
        Me.MenuItemList = New System.Windows.Forms.MenuItem
        Me.MenuItemDetails = New System.Windows.Forms.MenuItem
        Me.MenuItemHelp = New System.Windows.Forms.MenuItem
        Me.MenuItemAboutFSE = New System.Windows.Forms.MenuItem
        Me.TreeViewPhone = New System.Windows.Forms.TreeView
        Me.ContextMenuTreeView = New System.Windows.Forms.ContextMenu
        Me.MenuItemTV_Collaspe = New System.Windows.Forms.MenuItem
        Me.MenuItemTV_Expand = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItemTV_Cut = New System.Windows.Forms.MenuItem
        Me.MenuItemTV_Copy = New System.Windows.Forms.MenuItem
        Me.MenuItemTV_Paste = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItemTV_Delete = New System.Windows.Forms.MenuItem
        Me.MenuItemTV_Rename = New System.Windows.Forms.MenuItem
        Me.StatusBarBaudRate = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarCommMode = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarUSB = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarCOMPort = New System.Windows.Forms.StatusBarPanel
        Me.ListViewPhone = New System.Windows.Forms.ListView
        Me.ImageListLarge = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListSmall = New System.Windows.Forms.ImageList(Me.components)
        Me.ListViewPC = New System.Windows.Forms.ListView
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.TreeViewPC = New System.Windows.Forms.TreeView
        Me.txtStatus = New System.Windows.Forms.RichTextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ButtonReadFiles = New System.Windows.Forms.Button
        Me.LabelPhoneFolders = New System.Windows.Forms.Label
        Me.LabelSystemFolders = New System.Windows.Forms.Label
        Me.ButtonBack = New System.Windows.Forms.Button
        Me.TextBoxPhoneDirectory = New System.Windows.Forms.TextBox
        Me.TextBoxPCDirectory = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ContextMenuListView = New System.Windows.Forms.ContextMenu
        Me.MenuItemLV_Explore = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItemLV_Cut = New System.Windows.Forms.MenuItem
        Me.MenuItemLV_Copy = New System.Windows.Forms.MenuItem
        Me.MenuItemLV_Paste = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItemLV_Delete = New System.Windows.Forms.MenuItem
        Me.MenuItemLV_Rename = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItemLVChecksum = New System.Windows.Forms.MenuItem
        Me.ContextMenuListViewPaste = New System.Windows.Forms.ContextMenu
        Me.MenuItemLV_Tiles = New System.Windows.Forms.MenuItem
        Me.MenuItemLV_Icons = New System.Windows.Forms.MenuItem
        Me.MenuItemLV_List = New System.Windows.Forms.MenuItem
        Me.MenuItemLV_Details = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItemLVPaste = New System.Windows.Forms.MenuItem
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RadioButtonP2k_QC_Compare = New System.Windows.Forms.RadioButton
        Me.RadioButtonQC = New System.Windows.Forms.RadioButton
        Me.RadioButtonP2k = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ContextMenuDragDrop = New System.Windows.Forms.ContextMenu
        Me.MenuItemCopyHere = New System.Windows.Forms.MenuItem
        Me.MenuItemMoveHere = New System.Windows.Forms.MenuItem
        Me.MenuItemCancel = New System.Windows.Forms.MenuItem
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        CType(Me.StatusBarBaudRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarCommMode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarUSB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarCOMPort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageListTree
        '
        Me.ImageListTree.ImageStream = CType(resources.GetObject("ImageListTree.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListTree.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListTree.Images.SetKeyName(0, "")
        Me.ImageListTree.Images.SetKeyName(1, "")
        Me.ImageListTree.Images.SetKeyName(2, "")
        Me.ImageListTree.Images.SetKeyName(3, "")
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Name"
        Me.ColumnHeader1.Width = 120
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Size"
        Me.ColumnHeader2.Width = 100
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Creation Time"
        Me.ColumnHeader3.Width = 120
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Last Access Time"
        Me.ColumnHeader4.Width = 135
        '
        'MainMenuFSE
        '
        Me.MainMenuFSE.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemSettings, Me.MnuDirectoryTree, Me.MenuItemViews, Me.MenuItemHelp})
        '
        'MenuItemSettings
        '
        Me.MenuItemSettings.Index = 0
        Me.MenuItemSettings.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemSeperator4, Me.MenuItem8})
        Me.MenuItemSettings.Text = "Settings"
        '
        'MenuItemSeperator4
        '
        Me.MenuItemSeperator4.Index = 0
        Me.MenuItemSeperator4.Text = "-"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 1
        Me.MenuItem8.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuCmdTimeout1, Me.MenuCmdTimeout3, Me.MenuCmdTimeout5, Me.MenuCmdTimeout10, Me.MenuCmdTimeout15, Me.MenuCmdTimeout20, Me.MenuCmdTimeout30, Me.MenuCmdTimeoutUser})
        Me.MenuItem8.Text = "Test Command Timeout"
        '
        'MenuCmdTimeout1
        '
        Me.MenuCmdTimeout1.Index = 0
        Me.MenuCmdTimeout1.Text = "1 Sec"
        '
        'MenuCmdTimeout3
        '
        Me.MenuCmdTimeout3.Index = 1
        Me.MenuCmdTimeout3.Text = "3 Sec"
        '
        'MenuCmdTimeout5
        '
        Me.MenuCmdTimeout5.Index = 2
        Me.MenuCmdTimeout5.Text = "5 Sec"
        '
        'MenuCmdTimeout10
        '
        Me.MenuCmdTimeout10.Index = 3
        Me.MenuCmdTimeout10.Text = "10 Sec"
        '
        'MenuCmdTimeout15
        '
        Me.MenuCmdTimeout15.Index = 4
        Me.MenuCmdTimeout15.Text = "15 Sec"
        '
        'MenuCmdTimeout20
        '
        Me.MenuCmdTimeout20.Index = 5
        Me.MenuCmdTimeout20.Text = "20 Sec"
        '
        'MenuCmdTimeout30
        '
        Me.MenuCmdTimeout30.Index = 6
        Me.MenuCmdTimeout30.Text = "30 Sec"
        '
        'MenuCmdTimeoutUser
        '
        Me.MenuCmdTimeoutUser.Index = 7
        Me.MenuCmdTimeoutUser.Text = "User Def (Not Set)"
        '
        'MnuDirectoryTree
        '
        Me.MnuDirectoryTree.Index = 1
        Me.MnuDirectoryTree.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MnuCollapseAll, Me.MnuRefresh})
        Me.MnuDirectoryTree.Text = "Directory Tree"
        '
        'MnuCollapseAll
        '
        Me.MnuCollapseAll.Index = 0
        Me.MnuCollapseAll.Text = "Collapse All"
        '
        'MnuRefresh
        '
        Me.MnuRefresh.Index = 1
        Me.MnuRefresh.Shortcut = System.Windows.Forms.Shortcut.F5
        Me.MnuRefresh.Text = "PC Refresh"
        '
        'MenuItemViews
        '
        Me.MenuItemViews.Index = 2
        Me.MenuItemViews.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemTiles, Me.MenuItemIcons, Me.MenuItemList, Me.MenuItemDetails})
        Me.MenuItemViews.Text = "View"
        '
        'MenuItemTiles
        '
        Me.MenuItemTiles.Index = 0
        Me.MenuItemTiles.RadioCheck = True
        Me.MenuItemTiles.Text = "Tiles"
        '
        'MenuItemIcons
        '
        Me.MenuItemIcons.Index = 1
        Me.MenuItemIcons.RadioCheck = True
        Me.MenuItemIcons.Text = "Icons"
        '
        'MenuItemList
        '
        Me.MenuItemList.Checked = True
        Me.MenuItemList.Index = 2
        Me.MenuItemList.RadioCheck = True
        Me.MenuItemList.Text = "List"
        '
        'MenuItemDetails
        '
        Me.MenuItemDetails.Index = 3
        Me.MenuItemDetails.Text = "Details"
        '
        'MenuItemHelp
        '
        Me.MenuItemHelp.Index = 3
        Me.MenuItemHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemAboutFSE})
        Me.MenuItemHelp.Text = "Help"
        '
        'MenuItemAboutFSE
        '
        Me.MenuItemAboutFSE.Index = 0
        Me.MenuItemAboutFSE.Text = "About"
        '
        'TreeViewPhone
        '
        Me.TreeViewPhone.ContextMenu = Me.ContextMenuTreeView
        Me.TreeViewPhone.ImageIndex = 0
        Me.TreeViewPhone.ImageList = Me.ImageListTree
        Me.TreeViewPhone.Location = New System.Drawing.Point(8, 141)
        Me.TreeViewPhone.Name = "TreeViewPhone"
        Me.TreeViewPhone.SelectedImageIndex = 0
        Me.TreeViewPhone.Size = New System.Drawing.Size(192, 281)
        Me.TreeViewPhone.TabIndex = 8
        '
        'ContextMenuTreeView
        '
        Me.ContextMenuTreeView.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemTV_Collaspe, Me.MenuItemTV_Expand, Me.MenuItem4, Me.MenuItemTV_Cut, Me.MenuItemTV_Copy, Me.MenuItemTV_Paste, Me.MenuItem3, Me.MenuItemTV_Delete, Me.MenuItemTV_Rename})
        '
        'MenuItemTV_Collaspe
        '
        Me.MenuItemTV_Collaspe.Index = 0
        Me.MenuItemTV_Collaspe.Text = "Collaspe"
        '
        'MenuItemTV_Expand
        '
        Me.MenuItemTV_Expand.Index = 1
        Me.MenuItemTV_Expand.Text = "Expand"
        Me.MenuItemTV_Expand.Visible = False
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 2
        Me.MenuItem4.Text = "-"
        '
        'MenuItemTV_Cut
        '
        Me.MenuItemTV_Cut.Enabled = False
        Me.MenuItemTV_Cut.Index = 3
        Me.MenuItemTV_Cut.Text = "Cut"
        Me.MenuItemTV_Cut.Visible = False
        '
        'MenuItemTV_Copy
        '
        Me.MenuItemTV_Copy.Enabled = False
        Me.MenuItemTV_Copy.Index = 4
        Me.MenuItemTV_Copy.Text = "Copy"
        Me.MenuItemTV_Copy.Visible = False
        '
        'MenuItemTV_Paste
        '
        Me.MenuItemTV_Paste.Index = 5
        Me.MenuItemTV_Paste.Text = "Paste"
        Me.MenuItemTV_Paste.Visible = False
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 6
        Me.MenuItem3.Text = "-"
        '
        'MenuItemTV_Delete
        '
        Me.MenuItemTV_Delete.Enabled = False
        Me.MenuItemTV_Delete.Index = 7
        Me.MenuItemTV_Delete.Text = "Delete"
        '
        'MenuItemTV_Rename
        '
        Me.MenuItemTV_Rename.Enabled = False
        Me.MenuItemTV_Rename.Index = 8
        Me.MenuItemTV_Rename.Text = "Rename"
        '
        'StatusBarBaudRate
        '
        Me.StatusBarBaudRate.Name = "StatusBarBaudRate"
        Me.StatusBarBaudRate.Text = "Baud Rate:"
        Me.StatusBarBaudRate.Width = 115
        '
        'StatusBarCommMode
        '
        Me.StatusBarCommMode.Name = "StatusBarCommMode"
        Me.StatusBarCommMode.Text = "CommMode:"
        Me.StatusBarCommMode.Width = 115
        '
        'StatusBarUSB
        '
        Me.StatusBarUSB.Name = "StatusBarUSB"
        Me.StatusBarUSB.Width = 50
        '
        'StatusBarCOMPort
        '
        Me.StatusBarCOMPort.Name = "StatusBarCOMPort"
        Me.StatusBarCOMPort.Text = "COM Port:"
        Me.StatusBarCOMPort.Width = 115
        '
        'ListViewPhone
        '
        Me.ListViewPhone.AllowDrop = True
        Me.ListViewPhone.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListViewPhone.LargeImageList = Me.ImageListLarge
        Me.ListViewPhone.Location = New System.Drawing.Point(192, 141)
        Me.ListViewPhone.Name = "ListViewPhone"
        Me.ListViewPhone.Size = New System.Drawing.Size(652, 281)
        Me.ListViewPhone.SmallImageList = Me.ImageListSmall
        Me.ListViewPhone.TabIndex = 9
        Me.ListViewPhone.UseCompatibleStateImageBehavior = False
        Me.ListViewPhone.View = System.Windows.Forms.View.List
        '
        'ImageListLarge
        '
        Me.ImageListLarge.ImageStream = CType(resources.GetObject("ImageListLarge.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListLarge.TransparentColor = System.Drawing.Color.Magenta
        Me.ImageListLarge.Images.SetKeyName(0, "")
        Me.ImageListLarge.Images.SetKeyName(1, "")
        Me.ImageListLarge.Images.SetKeyName(2, "")
        Me.ImageListLarge.Images.SetKeyName(3, "")
        Me.ImageListLarge.Images.SetKeyName(4, "")
        Me.ImageListLarge.Images.SetKeyName(5, "")
        Me.ImageListLarge.Images.SetKeyName(6, "")
        Me.ImageListLarge.Images.SetKeyName(7, "")
        Me.ImageListLarge.Images.SetKeyName(8, "")
        Me.ImageListLarge.Images.SetKeyName(9, "")
        '
        'ImageListSmall
        '
        Me.ImageListSmall.ImageStream = CType(resources.GetObject("ImageListSmall.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListSmall.TransparentColor = System.Drawing.Color.Magenta
        Me.ImageListSmall.Images.SetKeyName(0, "")
        Me.ImageListSmall.Images.SetKeyName(1, "")
        Me.ImageListSmall.Images.SetKeyName(2, "")
        Me.ImageListSmall.Images.SetKeyName(3, "")
        Me.ImageListSmall.Images.SetKeyName(4, "")
        Me.ImageListSmall.Images.SetKeyName(5, "")
        Me.ImageListSmall.Images.SetKeyName(6, "")
        Me.ImageListSmall.Images.SetKeyName(7, "")
        Me.ImageListSmall.Images.SetKeyName(8, "")
        Me.ImageListSmall.Images.SetKeyName(9, "")
        Me.ImageListSmall.Images.SetKeyName(10, "")
        '
        'ListViewPC
        '
        Me.ListViewPC.AllowDrop = True
        Me.ListViewPC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListViewPC.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5})
        Me.ListViewPC.LargeImageList = Me.ImageListLarge
        Me.ListViewPC.Location = New System.Drawing.Point(192, 437)
        Me.ListViewPC.Name = "ListViewPC"
        Me.ListViewPC.Size = New System.Drawing.Size(652, 281)
        Me.ListViewPC.SmallImageList = Me.ImageListSmall
        Me.ListViewPC.TabIndex = 12
        Me.ListViewPC.UseCompatibleStateImageBehavior = False
        Me.ListViewPC.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Attributes"
        Me.ColumnHeader5.Width = 200
        '
        'TreeViewPC
        '
        Me.TreeViewPC.ContextMenu = Me.ContextMenuTreeView
        Me.TreeViewPC.ImageIndex = 0
        Me.TreeViewPC.ImageList = Me.ImageListTree
        Me.TreeViewPC.Location = New System.Drawing.Point(8, 437)
        Me.TreeViewPC.Name = "TreeViewPC"
        Me.TreeViewPC.SelectedImageIndex = 0
        Me.TreeViewPC.Size = New System.Drawing.Size(192, 281)
        Me.TreeViewPC.TabIndex = 11
        '
        'txtStatus
        '
        Me.txtStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatus.Location = New System.Drawing.Point(424, 5)
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Size = New System.Drawing.Size(420, 115)
        Me.txtStatus.TabIndex = 13
        Me.txtStatus.Text = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ButtonReadFiles)
        Me.GroupBox1.Location = New System.Drawing.Point(310, 48)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(88, 37)
        Me.GroupBox1.TabIndex = 127
        Me.GroupBox1.TabStop = False
        '
        'ButtonReadFiles
        '
        Me.ButtonReadFiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonReadFiles.Location = New System.Drawing.Point(5, 13)
        Me.ButtonReadFiles.Name = "ButtonReadFiles"
        Me.ButtonReadFiles.Size = New System.Drawing.Size(75, 20)
        Me.ButtonReadFiles.TabIndex = 3
        Me.ButtonReadFiles.Text = "Read Files"
        '
        'LabelPhoneFolders
        '
        Me.LabelPhoneFolders.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPhoneFolders.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPhoneFolders.Location = New System.Drawing.Point(8, 123)
        Me.LabelPhoneFolders.Name = "LabelPhoneFolders"
        Me.LabelPhoneFolders.Size = New System.Drawing.Size(192, 20)
        Me.LabelPhoneFolders.TabIndex = 128
        Me.LabelPhoneFolders.Text = "Phone Directories"
        Me.LabelPhoneFolders.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelSystemFolders
        '
        Me.LabelSystemFolders.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelSystemFolders.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSystemFolders.Location = New System.Drawing.Point(8, 421)
        Me.LabelSystemFolders.Name = "LabelSystemFolders"
        Me.LabelSystemFolders.Size = New System.Drawing.Size(192, 17)
        Me.LabelSystemFolders.TabIndex = 129
        Me.LabelSystemFolders.Text = "System Directories"
        Me.LabelSystemFolders.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonBack
        '
        Me.ButtonBack.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonBack.Image = CType(resources.GetObject("ButtonBack.Image"), System.Drawing.Image)
        Me.ButtonBack.Location = New System.Drawing.Point(397, 85)
        Me.ButtonBack.Name = "ButtonBack"
        Me.ButtonBack.Size = New System.Drawing.Size(27, 34)
        Me.ButtonBack.TabIndex = 130
        Me.ToolTip1.SetToolTip(Me.ButtonBack, "Up")
        Me.ButtonBack.UseVisualStyleBackColor = False
        '
        'TextBoxPhoneDirectory
        '
        Me.TextBoxPhoneDirectory.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxPhoneDirectory.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxPhoneDirectory.Enabled = False
        Me.TextBoxPhoneDirectory.Location = New System.Drawing.Point(192, 123)
        Me.TextBoxPhoneDirectory.Name = "TextBoxPhoneDirectory"
        Me.TextBoxPhoneDirectory.Size = New System.Drawing.Size(652, 20)
        Me.TextBoxPhoneDirectory.TabIndex = 132
        Me.TextBoxPhoneDirectory.Text = "Current Phone Directory"
        '
        'TextBoxPCDirectory
        '
        Me.TextBoxPCDirectory.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxPCDirectory.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxPCDirectory.Enabled = False
        Me.TextBoxPCDirectory.Location = New System.Drawing.Point(192, 421)
        Me.TextBoxPCDirectory.Name = "TextBoxPCDirectory"
        Me.TextBoxPCDirectory.Size = New System.Drawing.Size(652, 20)
        Me.TextBoxPCDirectory.TabIndex = 133
        Me.TextBoxPCDirectory.Text = "Current PC Directory"
        '
        'ContextMenuListView
        '
        Me.ContextMenuListView.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemLV_Explore, Me.MenuItem1, Me.MenuItemLV_Cut, Me.MenuItemLV_Copy, Me.MenuItemLV_Paste, Me.MenuItem2, Me.MenuItemLV_Delete, Me.MenuItemLV_Rename, Me.MenuItem6, Me.MenuItemLVChecksum})
        '
        'MenuItemLV_Explore
        '
        Me.MenuItemLV_Explore.Index = 0
        Me.MenuItemLV_Explore.Text = "Explore"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 1
        Me.MenuItem1.Text = "-"
        '
        'MenuItemLV_Cut
        '
        Me.MenuItemLV_Cut.Index = 2
        Me.MenuItemLV_Cut.Text = "Cut"
        '
        'MenuItemLV_Copy
        '
        Me.MenuItemLV_Copy.Index = 3
        Me.MenuItemLV_Copy.Text = "Copy"
        '
        'MenuItemLV_Paste
        '
        Me.MenuItemLV_Paste.Index = 4
        Me.MenuItemLV_Paste.Text = "Paste"
        Me.MenuItemLV_Paste.Visible = False
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 5
        Me.MenuItem2.Text = "-"
        '
        'MenuItemLV_Delete
        '
        Me.MenuItemLV_Delete.Index = 6
        Me.MenuItemLV_Delete.Text = "Delete"
        '
        'MenuItemLV_Rename
        '
        Me.MenuItemLV_Rename.Enabled = False
        Me.MenuItemLV_Rename.Index = 7
        Me.MenuItemLV_Rename.Text = "Rename"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 8
        Me.MenuItem6.Text = "-"
        '
        'MenuItemLVChecksum
        '
        Me.MenuItemLVChecksum.Enabled = False
        Me.MenuItemLVChecksum.Index = 9
        Me.MenuItemLVChecksum.Text = "Calculate Checksum"
        Me.MenuItemLVChecksum.Visible = False
        '
        'ContextMenuListViewPaste
        '
        Me.ContextMenuListViewPaste.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemLV_Tiles, Me.MenuItemLV_Icons, Me.MenuItemLV_List, Me.MenuItemLV_Details, Me.MenuItem5, Me.MenuItemLVPaste})
        '
        'MenuItemLV_Tiles
        '
        Me.MenuItemLV_Tiles.Index = 0
        Me.MenuItemLV_Tiles.Text = "Tiles"
        '
        'MenuItemLV_Icons
        '
        Me.MenuItemLV_Icons.Index = 1
        Me.MenuItemLV_Icons.Text = "Icons"
        '
        'MenuItemLV_List
        '
        Me.MenuItemLV_List.Checked = True
        Me.MenuItemLV_List.Index = 2
        Me.MenuItemLV_List.Text = "List"
        '
        'MenuItemLV_Details
        '
        Me.MenuItemLV_Details.Index = 3
        Me.MenuItemLV_Details.Text = "Details"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 4
        Me.MenuItem5.Text = "-"
        '
        'MenuItemLVPaste
        '
        Me.MenuItemLVPaste.Enabled = False
        Me.MenuItemLVPaste.Index = 5
        Me.MenuItemLVPaste.Text = "Paste"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButtonP2k_QC_Compare)
        Me.GroupBox2.Controls.Add(Me.RadioButtonQC)
        Me.GroupBox2.Controls.Add(Me.RadioButtonP2k)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(416, 55)
        Me.GroupBox2.TabIndex = 136
        Me.GroupBox2.TabStop = False
        '
        'RadioButtonP2k_QC_Compare
        '
        Me.RadioButtonP2k_QC_Compare.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonP2k_QC_Compare.Location = New System.Drawing.Point(240, 10)
        Me.RadioButtonP2k_QC_Compare.Name = "RadioButtonP2k_QC_Compare"
        Me.RadioButtonP2k_QC_Compare.Size = New System.Drawing.Size(160, 39)
        Me.RadioButtonP2k_QC_Compare.TabIndex = 2
        Me.RadioButtonP2k_QC_Compare.Text = "P2K vs. QualComm     File System Compare"
        Me.RadioButtonP2k_QC_Compare.Visible = False
        '
        'RadioButtonQC
        '
        Me.RadioButtonQC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonQC.Location = New System.Drawing.Point(128, 10)
        Me.RadioButtonQC.Name = "RadioButtonQC"
        Me.RadioButtonQC.Size = New System.Drawing.Size(96, 39)
        Me.RadioButtonQC.TabIndex = 1
        Me.RadioButtonQC.Text = "QualComm  File System"
        '
        'RadioButtonP2k
        '
        Me.RadioButtonP2k.Checked = True
        Me.RadioButtonP2k.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonP2k.Location = New System.Drawing.Point(16, 10)
        Me.RadioButtonP2k.Name = "RadioButtonP2k"
        Me.RadioButtonP2k.Size = New System.Drawing.Size(96, 39)
        Me.RadioButtonP2k.TabIndex = 0
        Me.RadioButtonP2k.TabStop = True
        Me.RadioButtonP2k.Text = "File System"
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(310, 80)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(88, 40)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        '
        'ContextMenuDragDrop
        '
        Me.ContextMenuDragDrop.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemCopyHere, Me.MenuItemMoveHere, Me.MenuItemCancel})
        '
        'MenuItemCopyHere
        '
        Me.MenuItemCopyHere.Index = 0
        Me.MenuItemCopyHere.Text = "Copy Here"
        '
        'MenuItemMoveHere
        '
        Me.MenuItemMoveHere.Index = 1
        Me.MenuItemMoveHere.Text = "Move Here"
        '
        'MenuItemCancel
        '
        Me.MenuItemCancel.Index = 2
        Me.MenuItemCancel.Text = "Cancel"
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(8, 48)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(302, 72)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        '
        'FormFSE
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(848, 716)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.TextBoxPCDirectory)
        Me.Controls.Add(Me.TextBoxPhoneDirectory)
        Me.Controls.Add(Me.ButtonBack)
        Me.Controls.Add(Me.LabelSystemFolders)
        Me.Controls.Add(Me.LabelPhoneFolders)
        Me.Controls.Add(Me.txtStatus)
        Me.Controls.Add(Me.ListViewPC)
        Me.Controls.Add(Me.TreeViewPC)
        Me.Controls.Add(Me.ListViewPhone)
        Me.Controls.Add(Me.TreeViewPhone)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenuFSE
        Me.Name = "FormFSE"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "File System Explorer"
        CType(Me.StatusBarBaudRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarCommMode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarUSB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarCOMPort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
