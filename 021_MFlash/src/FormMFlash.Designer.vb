Partial Class FormMFlash
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents TabMFlash As System.Windows.Forms.TabControl
    Friend WithEvents Progress As System.Windows.Forms.TabPage
    Friend WithEvents TabCodeGroups As System.Windows.Forms.TabPage
    Friend WithEvents ButtonStartFlash As System.Windows.Forms.Button
    Friend WithEvents ButtonClearMsgs As System.Windows.Forms.Button
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents TextBoxFlashFile As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelProgress1 As System.Windows.Forms.Label
    Friend WithEvents LabelStatus1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents OpenFlashFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonClearAll As System.Windows.Forms.Button
    Friend WithEvents ButtonBrowse As System.Windows.Forms.Button
    Friend WithEvents ButtonVersion As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents RichTextBoxStatus As System.Windows.Forms.RichTextBox
    Friend WithEvents CheckBoxWarns As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBoxFolder As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxCG As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents RichTextBoxDevInfo As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBoxFileInfo As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TreeViewCG1 As System.Windows.Forms.TreeView
    Friend WithEvents TabControlImage As System.Windows.Forms.TabControl
    Friend WithEvents TabPageImage1 As System.Windows.Forms.TabPage
    Friend WithEvents ButtonSelectImage1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ButtonClose2 As System.Windows.Forms.Button
    Friend WithEvents DataGridImage1 As System.Windows.Forms.DataGrid
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents DataGrid2 As System.Windows.Forms.DataGrid
    Friend WithEvents TextBoxImageDiff As System.Windows.Forms.TextBox
    Friend WithEvents ButtonCompareImgs As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxStartAddr1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxStartAddr2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEndAddr1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEndAddr2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ButtonForward As System.Windows.Forms.Button
    Friend WithEvents ButtonBackwards As System.Windows.Forms.Button
    Friend WithEvents ContextMenuCG As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents ButtonFastForward As System.Windows.Forms.Button
    Friend WithEvents ButtonRewind As System.Windows.Forms.Button
    Friend WithEvents PictureBoxStatus As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonCreateFlashFile As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMFlash))
        Me.TabMFlash = New System.Windows.Forms.TabControl
        Me.Progress = New System.Windows.Forms.TabPage
        Me.PictureBoxStatus = New System.Windows.Forms.PictureBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.RichTextBoxDevInfo = New System.Windows.Forms.RichTextBox
        Me.CheckBoxWarns = New System.Windows.Forms.CheckBox
        Me.ButtonVersion = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RichTextBoxStatus = New System.Windows.Forms.RichTextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.LabelStatus1 = New System.Windows.Forms.Label
        Me.LabelProgress1 = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RichTextBoxFileInfo = New System.Windows.Forms.RichTextBox
        Me.ButtonStartFlash = New System.Windows.Forms.Button
        Me.ButtonClearMsgs = New System.Windows.Forms.Button
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.PictureBoxFolder = New System.Windows.Forms.PictureBox
        Me.PictureBoxCG = New System.Windows.Forms.PictureBox
        Me.TabCodeGroups = New System.Windows.Forms.TabPage
        Me.ButtonClose2 = New System.Windows.Forms.Button
        Me.TabControlImage = New System.Windows.Forms.TabControl
        Me.TabPageImage1 = New System.Windows.Forms.TabPage
        Me.ButtonCreateFlashFile = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.ContextMenuCG = New System.Windows.Forms.ContextMenu
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.ButtonSelectImage1 = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.TreeViewCG1 = New System.Windows.Forms.TreeView
        Me.ButtonClearAll = New System.Windows.Forms.Button
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBoxEndAddr2 = New System.Windows.Forms.TextBox
        Me.TextBoxEndAddr1 = New System.Windows.Forms.TextBox
        Me.TextBoxStartAddr2 = New System.Windows.Forms.TextBox
        Me.TextBoxStartAddr1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ButtonCompareImgs = New System.Windows.Forms.Button
        Me.TextBoxImageDiff = New System.Windows.Forms.TextBox
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.DataGridImage1 = New System.Windows.Forms.DataGrid
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.ButtonRewind = New System.Windows.Forms.Button
        Me.ButtonFastForward = New System.Windows.Forms.Button
        Me.ButtonBackwards = New System.Windows.Forms.Button
        Me.ButtonForward = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.DataGrid2 = New System.Windows.Forms.DataGrid
        Me.TextBoxFlashFile = New System.Windows.Forms.TextBox
        Me.ButtonBrowse = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.OpenFlashFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.TabMFlash.SuspendLayout()
        Me.Progress.SuspendLayout()
        CType(Me.PictureBoxStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBoxFolder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxCG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabCodeGroups.SuspendLayout()
        Me.TabControlImage.SuspendLayout()
        Me.TabPageImage1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridImage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabMFlash
        '
        Me.TabMFlash.AllowDrop = True
        Me.TabMFlash.Controls.Add(Me.Progress)
        Me.TabMFlash.Controls.Add(Me.TabCodeGroups)
        Me.TabMFlash.Location = New System.Drawing.Point(8, 40)
        Me.TabMFlash.Name = "TabMFlash"
        Me.TabMFlash.SelectedIndex = 0
        Me.TabMFlash.Size = New System.Drawing.Size(832, 488)
        Me.TabMFlash.TabIndex = 0
        '
        'Progress
        '
        Me.Progress.Controls.Add(Me.PictureBoxStatus)
        Me.Progress.Controls.Add(Me.GroupBox5)
        Me.Progress.Controls.Add(Me.CheckBoxWarns)
        Me.Progress.Controls.Add(Me.ButtonVersion)
        Me.Progress.Controls.Add(Me.GroupBox3)
        Me.Progress.Controls.Add(Me.GroupBox2)
        Me.Progress.Controls.Add(Me.ButtonStartFlash)
        Me.Progress.Controls.Add(Me.ButtonClearMsgs)
        Me.Progress.Controls.Add(Me.ButtonClose)
        Me.Progress.Controls.Add(Me.Label9)
        Me.Progress.Controls.Add(Me.Label8)
        Me.Progress.Controls.Add(Me.PictureBoxFolder)
        Me.Progress.Controls.Add(Me.PictureBoxCG)
        Me.Progress.Location = New System.Drawing.Point(4, 22)
        Me.Progress.Name = "Progress"
        Me.Progress.Size = New System.Drawing.Size(824, 462)
        Me.Progress.TabIndex = 0
        Me.Progress.Text = "M-Flash"
        '
        'PictureBoxStatus
        '
        Me.PictureBoxStatus.Location = New System.Drawing.Point(708, 39)
        Me.PictureBoxStatus.Name = "PictureBoxStatus"
        Me.PictureBoxStatus.Size = New System.Drawing.Size(113, 52)
        Me.PictureBoxStatus.TabIndex = 37
        Me.PictureBoxStatus.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RichTextBoxDevInfo)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 34)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(341, 152)
        Me.GroupBox5.TabIndex = 7
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Device Info"
        '
        'RichTextBoxDevInfo
        '
        Me.RichTextBoxDevInfo.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBoxDevInfo.Location = New System.Drawing.Point(14, 20)
        Me.RichTextBoxDevInfo.Name = "RichTextBoxDevInfo"
        Me.RichTextBoxDevInfo.ReadOnly = True
        Me.RichTextBoxDevInfo.Size = New System.Drawing.Size(314, 119)
        Me.RichTextBoxDevInfo.TabIndex = 9
        Me.RichTextBoxDevInfo.Text = ""
        '
        'CheckBoxWarns
        '
        Me.CheckBoxWarns.Location = New System.Drawing.Point(721, 304)
        Me.CheckBoxWarns.Name = "CheckBoxWarns"
        Me.CheckBoxWarns.Size = New System.Drawing.Size(100, 24)
        Me.CheckBoxWarns.TabIndex = 6
        Me.CheckBoxWarns.Text = "Log Flash Seq"
        '
        'ButtonVersion
        '
        Me.ButtonVersion.Location = New System.Drawing.Point(580, 426)
        Me.ButtonVersion.Name = "ButtonVersion"
        Me.ButtonVersion.Size = New System.Drawing.Size(123, 24)
        Me.ButtonVersion.TabIndex = 5
        Me.ButtonVersion.Text = "Get Device Version"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RichTextBoxStatus)
        Me.GroupBox3.Controls.Add(Me.PictureBox1)
        Me.GroupBox3.Controls.Add(Me.LabelStatus1)
        Me.GroupBox3.Controls.Add(Me.LabelProgress1)
        Me.GroupBox3.Controls.Add(Me.ProgressBar1)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 192)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(695, 224)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Flash Progress Information"
        '
        'RichTextBoxStatus
        '
        Me.RichTextBoxStatus.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RichTextBoxStatus.Location = New System.Drawing.Point(14, 19)
        Me.RichTextBoxStatus.Name = "RichTextBoxStatus"
        Me.RichTextBoxStatus.ReadOnly = True
        Me.RichTextBoxStatus.Size = New System.Drawing.Size(666, 160)
        Me.RichTextBoxStatus.TabIndex = 6
        Me.RichTextBoxStatus.Text = ""
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(202, 192)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.TabIndex = 19
        Me.PictureBox1.TabStop = False
        '
        'LabelStatus1
        '
        Me.LabelStatus1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelStatus1.Location = New System.Drawing.Point(11, 192)
        Me.LabelStatus1.Name = "LabelStatus1"
        Me.LabelStatus1.Size = New System.Drawing.Size(192, 16)
        Me.LabelStatus1.TabIndex = 1
        Me.LabelStatus1.Text = "Flash Status Device 1"
        '
        'LabelProgress1
        '
        Me.LabelProgress1.Location = New System.Drawing.Point(649, 192)
        Me.LabelProgress1.Name = "LabelProgress1"
        Me.LabelProgress1.Size = New System.Drawing.Size(40, 16)
        Me.LabelProgress1.TabIndex = 0
        Me.LabelProgress1.Text = "0%"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(225, 192)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(418, 16)
        Me.ProgressBar1.TabIndex = 3
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RichTextBoxFileInfo)
        Me.GroupBox2.Location = New System.Drawing.Point(365, 34)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(338, 152)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Flash File Info"
        '
        'RichTextBoxFileInfo
        '
        Me.RichTextBoxFileInfo.ForeColor = System.Drawing.Color.Blue
        Me.RichTextBoxFileInfo.Location = New System.Drawing.Point(13, 19)
        Me.RichTextBoxFileInfo.Name = "RichTextBoxFileInfo"
        Me.RichTextBoxFileInfo.ReadOnly = True
        Me.RichTextBoxFileInfo.Size = New System.Drawing.Size(310, 120)
        Me.RichTextBoxFileInfo.TabIndex = 16
        Me.RichTextBoxFileInfo.Text = ""
        '
        'ButtonStartFlash
        '
        Me.ButtonStartFlash.Location = New System.Drawing.Point(721, 384)
        Me.ButtonStartFlash.Name = "ButtonStartFlash"
        Me.ButtonStartFlash.Size = New System.Drawing.Size(85, 24)
        Me.ButtonStartFlash.TabIndex = 1
        Me.ButtonStartFlash.Text = "&Start Flash"
        '
        'ButtonClearMsgs
        '
        Me.ButtonClearMsgs.Location = New System.Drawing.Point(721, 343)
        Me.ButtonClearMsgs.Name = "ButtonClearMsgs"
        Me.ButtonClearMsgs.Size = New System.Drawing.Size(85, 24)
        Me.ButtonClearMsgs.TabIndex = 2
        Me.ButtonClearMsgs.Text = "&Clear Msgs"
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(721, 424)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(84, 24)
        Me.ButtonClose.TabIndex = 3
        Me.ButtonClose.Text = "C&lose"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(180, 432)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 16)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "Copyright (C) 2006"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Pritatro", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 424)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(160, 32)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "M"
        '
        'PictureBoxFolder
        '
        Me.PictureBoxFolder.Image = CType(resources.GetObject("PictureBoxFolder.Image"), System.Drawing.Image)
        Me.PictureBoxFolder.Location = New System.Drawing.Point(8, 3)
        Me.PictureBoxFolder.Name = "PictureBoxFolder"
        Me.PictureBoxFolder.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxFolder.TabIndex = 35
        Me.PictureBoxFolder.TabStop = False
        Me.PictureBoxFolder.Visible = False
        '
        'PictureBoxCG
        '
        Me.PictureBoxCG.Image = CType(resources.GetObject("PictureBoxCG.Image"), System.Drawing.Image)
        Me.PictureBoxCG.Location = New System.Drawing.Point(48, 3)
        Me.PictureBoxCG.Name = "PictureBoxCG"
        Me.PictureBoxCG.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxCG.TabIndex = 36
        Me.PictureBoxCG.TabStop = False
        Me.PictureBoxCG.Visible = False
        '
        'TabCodeGroups
        '
        Me.TabCodeGroups.Controls.Add(Me.ButtonClose2)
        Me.TabCodeGroups.Controls.Add(Me.TabControlImage)
        Me.TabCodeGroups.Location = New System.Drawing.Point(4, 22)
        Me.TabCodeGroups.Name = "TabCodeGroups"
        Me.TabCodeGroups.Size = New System.Drawing.Size(824, 462)
        Me.TabCodeGroups.TabIndex = 1
        Me.TabCodeGroups.Text = "M-Image"
        '
        'ButtonClose2
        '
        Me.ButtonClose2.Location = New System.Drawing.Point(736, 424)
        Me.ButtonClose2.Name = "ButtonClose2"
        Me.ButtonClose2.Size = New System.Drawing.Size(80, 24)
        Me.ButtonClose2.TabIndex = 10
        Me.ButtonClose2.Text = "Close"
        '
        'TabControlImage
        '
        Me.TabControlImage.AccessibleRole = System.Windows.Forms.AccessibleRole.IpAddress
        Me.TabControlImage.Controls.Add(Me.TabPageImage1)
        Me.TabControlImage.Controls.Add(Me.TabPage1)
        Me.TabControlImage.Controls.Add(Me.TabPage2)
        Me.TabControlImage.Location = New System.Drawing.Point(8, 8)
        Me.TabControlImage.Name = "TabControlImage"
        Me.TabControlImage.SelectedIndex = 0
        Me.TabControlImage.Size = New System.Drawing.Size(808, 408)
        Me.TabControlImage.TabIndex = 9
        '
        'TabPageImage1
        '
        Me.TabPageImage1.AllowDrop = True
        Me.TabPageImage1.Controls.Add(Me.ButtonCreateFlashFile)
        Me.TabPageImage1.Controls.Add(Me.GroupBox6)
        Me.TabPageImage1.Controls.Add(Me.ButtonSelectImage1)
        Me.TabPageImage1.Controls.Add(Me.GroupBox4)
        Me.TabPageImage1.Controls.Add(Me.ButtonClearAll)
        Me.TabPageImage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPageImage1.Name = "TabPageImage1"
        Me.TabPageImage1.Size = New System.Drawing.Size(800, 382)
        Me.TabPageImage1.TabIndex = 0
        Me.TabPageImage1.Text = "Image Info"
        '
        'ButtonCreateFlashFile
        '
        Me.ButtonCreateFlashFile.Location = New System.Drawing.Point(672, 96)
        Me.ButtonCreateFlashFile.Name = "ButtonCreateFlashFile"
        Me.ButtonCreateFlashFile.Size = New System.Drawing.Size(112, 24)
        Me.ButtonCreateFlashFile.TabIndex = 40
        Me.ButtonCreateFlashFile.Text = "Create Flash File..."
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TreeView1)
        Me.GroupBox6.Location = New System.Drawing.Point(344, 8)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(320, 368)
        Me.GroupBox6.TabIndex = 39
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Image 2 Code Group Info"
        '
        'TreeView1
        '
        Me.TreeView1.AllowDrop = True
        Me.TreeView1.ContextMenu = Me.ContextMenuCG
        Me.TreeView1.Location = New System.Drawing.Point(8, 16)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(304, 344)
        Me.TreeView1.TabIndex = 39
        '
        'ContextMenuCG
        '
        Me.ContextMenuCG.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem3, Me.MenuItem1, Me.MenuItem2, Me.MenuItem4, Me.MenuItem5, Me.MenuItem6})
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 0
        Me.MenuItem3.Text = "Select Image..."
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 1
        Me.MenuItem1.Text = "Code Group Details..."
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 2
        Me.MenuItem2.Text = "View Data"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 3
        Me.MenuItem4.Text = "-"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 4
        Me.MenuItem5.Text = "Clear This Image"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 5
        Me.MenuItem6.Text = "Clear All Images"
        '
        'ButtonSelectImage1
        '
        Me.ButtonSelectImage1.Location = New System.Drawing.Point(672, 16)
        Me.ButtonSelectImage1.Name = "ButtonSelectImage1"
        Me.ButtonSelectImage1.Size = New System.Drawing.Size(112, 24)
        Me.ButtonSelectImage1.TabIndex = 38
        Me.ButtonSelectImage1.Text = "Select Images..."
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TreeViewCG1)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(328, 368)
        Me.GroupBox4.TabIndex = 8
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Image 1 Code Group Info"
        '
        'TreeViewCG1
        '
        Me.TreeViewCG1.AllowDrop = True
        Me.TreeViewCG1.ContextMenu = Me.ContextMenuCG
        Me.TreeViewCG1.FullRowSelect = True
        Me.TreeViewCG1.Location = New System.Drawing.Point(8, 16)
        Me.TreeViewCG1.Name = "TreeViewCG1"
        Me.TreeViewCG1.Size = New System.Drawing.Size(312, 344)
        Me.TreeViewCG1.TabIndex = 39
        '
        'ButtonClearAll
        '
        Me.ButtonClearAll.Location = New System.Drawing.Point(672, 56)
        Me.ButtonClearAll.Name = "ButtonClearAll"
        Me.ButtonClearAll.Size = New System.Drawing.Size(112, 24)
        Me.ButtonClearAll.TabIndex = 38
        Me.ButtonClearAll.Text = "Clear Images"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.TextBoxEndAddr2)
        Me.TabPage1.Controls.Add(Me.TextBoxEndAddr1)
        Me.TabPage1.Controls.Add(Me.TextBoxStartAddr2)
        Me.TabPage1.Controls.Add(Me.TextBoxStartAddr1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.ButtonCompareImgs)
        Me.TabPage1.Controls.Add(Me.TextBoxImageDiff)
        Me.TabPage1.Controls.Add(Me.DataGrid1)
        Me.TabPage1.Controls.Add(Me.DataGridImage1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(800, 382)
        Me.TabPage1.TabIndex = 1
        Me.TabPage1.Text = "Image Data"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(720, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 16)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Image 2 End"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(632, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 16)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Image 2 Start"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(320, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 16)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Image 1 End"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(232, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 16)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Image 1 Start"
        '
        'TextBoxEndAddr2
        '
        Me.TextBoxEndAddr2.Location = New System.Drawing.Point(720, 24)
        Me.TextBoxEndAddr2.Name = "TextBoxEndAddr2"
        Me.TextBoxEndAddr2.Size = New System.Drawing.Size(72, 20)
        Me.TextBoxEndAddr2.TabIndex = 8
        Me.TextBoxEndAddr2.Text = "0x00000000"
        '
        'TextBoxEndAddr1
        '
        Me.TextBoxEndAddr1.Location = New System.Drawing.Point(320, 24)
        Me.TextBoxEndAddr1.Name = "TextBoxEndAddr1"
        Me.TextBoxEndAddr1.Size = New System.Drawing.Size(72, 20)
        Me.TextBoxEndAddr1.TabIndex = 7
        Me.TextBoxEndAddr1.Text = "0x00000000"
        '
        'TextBoxStartAddr2
        '
        Me.TextBoxStartAddr2.Location = New System.Drawing.Point(632, 24)
        Me.TextBoxStartAddr2.Name = "TextBoxStartAddr2"
        Me.TextBoxStartAddr2.Size = New System.Drawing.Size(72, 20)
        Me.TextBoxStartAddr2.TabIndex = 6
        Me.TextBoxStartAddr2.Text = "0x00000000"
        '
        'TextBoxStartAddr1
        '
        Me.TextBoxStartAddr1.Location = New System.Drawing.Point(232, 24)
        Me.TextBoxStartAddr1.Name = "TextBoxStartAddr1"
        Me.TextBoxStartAddr1.Size = New System.Drawing.Size(72, 20)
        Me.TextBoxStartAddr1.TabIndex = 5
        Me.TextBoxStartAddr1.Text = "0x00000000"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(136, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Differences"
        '
        'ButtonCompareImgs
        '
        Me.ButtonCompareImgs.Location = New System.Drawing.Point(8, 16)
        Me.ButtonCompareImgs.Name = "ButtonCompareImgs"
        Me.ButtonCompareImgs.Size = New System.Drawing.Size(120, 24)
        Me.ButtonCompareImgs.TabIndex = 3
        Me.ButtonCompareImgs.Text = "Compare Images"
        '
        'TextBoxImageDiff
        '
        Me.TextBoxImageDiff.Location = New System.Drawing.Point(136, 24)
        Me.TextBoxImageDiff.Name = "TextBoxImageDiff"
        Me.TextBoxImageDiff.Size = New System.Drawing.Size(64, 20)
        Me.TextBoxImageDiff.TabIndex = 2
        Me.TextBoxImageDiff.Text = "0"
        '
        'DataGrid1
        '
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid1.Location = New System.Drawing.Point(400, 48)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.Size = New System.Drawing.Size(392, 328)
        Me.DataGrid1.TabIndex = 1
        '
        'DataGridImage1
        '
        Me.DataGridImage1.DataMember = ""
        Me.DataGridImage1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridImage1.Location = New System.Drawing.Point(8, 48)
        Me.DataGridImage1.Name = "DataGridImage1"
        Me.DataGridImage1.Size = New System.Drawing.Size(384, 328)
        Me.DataGridImage1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ButtonRewind)
        Me.TabPage2.Controls.Add(Me.ButtonFastForward)
        Me.TabPage2.Controls.Add(Me.ButtonBackwards)
        Me.TabPage2.Controls.Add(Me.ButtonForward)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.DataGrid2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(800, 382)
        Me.TabPage2.TabIndex = 2
        Me.TabPage2.Text = "Image Summary"
        '
        'ButtonRewind
        '
        Me.ButtonRewind.Image = CType(resources.GetObject("ButtonRewind.Image"), System.Drawing.Image)
        Me.ButtonRewind.Location = New System.Drawing.Point(646, 4)
        Me.ButtonRewind.Name = "ButtonRewind"
        Me.ButtonRewind.Size = New System.Drawing.Size(48, 43)
        Me.ButtonRewind.TabIndex = 5
        '
        'ButtonFastForward
        '
        Me.ButtonFastForward.Image = CType(resources.GetObject("ButtonFastForward.Image"), System.Drawing.Image)
        Me.ButtonFastForward.Location = New System.Drawing.Point(744, 2)
        Me.ButtonFastForward.Name = "ButtonFastForward"
        Me.ButtonFastForward.Size = New System.Drawing.Size(47, 45)
        Me.ButtonFastForward.TabIndex = 4
        '
        'ButtonBackwards
        '
        Me.ButtonBackwards.Image = CType(resources.GetObject("ButtonBackwards.Image"), System.Drawing.Image)
        Me.ButtonBackwards.Location = New System.Drawing.Point(597, 4)
        Me.ButtonBackwards.Name = "ButtonBackwards"
        Me.ButtonBackwards.Size = New System.Drawing.Size(47, 43)
        Me.ButtonBackwards.TabIndex = 3
        '
        'ButtonForward
        '
        Me.ButtonForward.Image = CType(resources.GetObject("ButtonForward.Image"), System.Drawing.Image)
        Me.ButtonForward.Location = New System.Drawing.Point(695, 4)
        Me.ButtonForward.Name = "ButtonForward"
        Me.ButtonForward.Size = New System.Drawing.Size(47, 43)
        Me.ButtonForward.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 16)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Image Differences List"
        '
        'DataGrid2
        '
        Me.DataGrid2.DataMember = ""
        Me.DataGrid2.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid2.Location = New System.Drawing.Point(8, 48)
        Me.DataGrid2.Name = "DataGrid2"
        Me.DataGrid2.Size = New System.Drawing.Size(784, 328)
        Me.DataGrid2.TabIndex = 0
        '
        'TextBoxFlashFile
        '
        Me.TextBoxFlashFile.Location = New System.Drawing.Point(104, 16)
        Me.TextBoxFlashFile.Name = "TextBoxFlashFile"
        Me.TextBoxFlashFile.Size = New System.Drawing.Size(656, 20)
        Me.TextBoxFlashFile.TabIndex = 0
        Me.TextBoxFlashFile.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ButtonBrowse
        '
        Me.ButtonBrowse.Location = New System.Drawing.Point(768, 16)
        Me.ButtonBrowse.Name = "ButtonBrowse"
        Me.ButtonBrowse.Size = New System.Drawing.Size(72, 24)
        Me.ButtonBrowse.TabIndex = 1
        Me.ButtonBrowse.Text = "&Browse"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 16)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Flash Filename"
        '
        'FormMFlash
        '
        Me.AllowDrop = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(850, 534)
        Me.Controls.Add(Me.TabMFlash)
        Me.Controls.Add(Me.TextBoxFlashFile)
        Me.Controls.Add(Me.ButtonBrowse)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FormMFlash"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TabMFlash.ResumeLayout(False)
        Me.Progress.ResumeLayout(False)
        CType(Me.PictureBoxStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PictureBoxFolder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxCG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabCodeGroups.ResumeLayout(False)
        Me.TabControlImage.ResumeLayout(False)
        Me.TabPageImage1.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridImage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.DataGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
