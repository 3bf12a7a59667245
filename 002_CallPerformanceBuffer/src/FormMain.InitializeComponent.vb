Option Strict Off
Option Explicit On 
Imports VB = Microsoft.VisualBasic
Imports System.IO
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
		Me.frmOperation = New System.Windows.Forms.GroupBox
		Me.optBatch = New System.Windows.Forms.RadioButton
		Me.optViewSingle = New System.Windows.Forms.RadioButton
		Me.frmBatchOptions = New System.Windows.Forms.GroupBox
		Me.optAll = New System.Windows.Forms.RadioButton
		Me.optOnlyBin = New System.Windows.Forms.RadioButton
		Me.optOnlyCpb = New System.Windows.Forms.RadioButton
		Me.cmdConvert = New System.Windows.Forms.Button
		Me.cmdDestBrowse = New System.Windows.Forms.Button
		Me.cmdSourceBrowse = New System.Windows.Forms.Button
		Me.txtDest = New System.Windows.Forms.TextBox
		Me.txtSource = New System.Windows.Forms.TextBox
		Me.lblDestDir = New System.Windows.Forms.Label
		Me.lblSourceFile = New System.Windows.Forms.Label
		Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
		Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
		Me.ProgressBar = New System.Windows.Forms.ProgressBar
		Me.lblParsefromComputerFile = New System.Windows.Forms.Label
		Me.Line1 = New System.Windows.Forms.Label
		Me.lblParsefromPhoneFile = New System.Windows.Forms.Label
		Me.cmdDownloadandConvert = New System.Windows.Forms.Button
		Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
		Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
		Me.MenuSettings = New System.Windows.Forms.MenuItem
		Me.MenuItem2 = New System.Windows.Forms.MenuItem
		Me.MenuGNPOUSB = New System.Windows.Forms.MenuItem
		Me.MenuPSTUSB = New System.Windows.Forms.MenuItem
		Me.MenuMLinkUSB = New System.Windows.Forms.MenuItem
		Me.MenuItem8 = New System.Windows.Forms.MenuItem
		Me.MenuGNPOBLAN = New System.Windows.Forms.MenuItem
		Me.MenuPSTBLAN = New System.Windows.Forms.MenuItem
		Me.MenuMLinkBLAN = New System.Windows.Forms.MenuItem
		Me.MenuItem3 = New System.Windows.Forms.MenuItem
		Me.MenuItem5 = New System.Windows.Forms.MenuItem
		Me.MenuCmdFormatP2K = New System.Windows.Forms.MenuItem
		Me.MenuCmdFormatP2K05 = New System.Windows.Forms.MenuItem
		Me.LabelNotice = New System.Windows.Forms.Label
		Me.lblRadioConnection = New System.Windows.Forms.Label
		Me.PictureBoxRadioConnection = New System.Windows.Forms.PictureBox
		Me.Cb_FileName = New System.Windows.Forms.ComboBox
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.Cb_FileType = New System.Windows.Forms.ComboBox
		Me.cmdConvertLJ = New System.Windows.Forms.Button
		Me.frmOperation.SuspendLayout()
		Me.frmBatchOptions.SuspendLayout()
		CType(Me.PictureBoxRadioConnection, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox1.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		Me.SuspendLayout()
		'
		'frmOperation
		'
		Me.frmOperation.BackColor = System.Drawing.SystemColors.Control
		Me.frmOperation.Controls.Add(Me.optBatch)
		Me.frmOperation.Controls.Add(Me.optViewSingle)
		Me.frmOperation.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmOperation.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmOperation.Location = New System.Drawing.Point(19, 222)
		Me.frmOperation.Name = "frmOperation"
		Me.frmOperation.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmOperation.Size = New System.Drawing.Size(166, 68)
		Me.frmOperation.TabIndex = 12
		Me.frmOperation.TabStop = False
		Me.frmOperation.Text = "Operation"
		'
		'optBatch
		'
		Me.optBatch.BackColor = System.Drawing.SystemColors.Control
		Me.optBatch.Cursor = System.Windows.Forms.Cursors.Default
		Me.optBatch.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optBatch.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optBatch.Location = New System.Drawing.Point(15, 42)
		Me.optBatch.Name = "optBatch"
		Me.optBatch.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optBatch.Size = New System.Drawing.Size(139, 16)
		Me.optBatch.TabIndex = 14
		Me.optBatch.TabStop = True
		Me.optBatch.Text = "Batch Read into Excel"
		Me.optBatch.UseVisualStyleBackColor = False
		'
		'optViewSingle
		'
		Me.optViewSingle.BackColor = System.Drawing.SystemColors.Control
		Me.optViewSingle.Checked = True
		Me.optViewSingle.Cursor = System.Windows.Forms.Cursors.Default
		Me.optViewSingle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optViewSingle.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optViewSingle.Location = New System.Drawing.Point(15, 18)
		Me.optViewSingle.Name = "optViewSingle"
		Me.optViewSingle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optViewSingle.Size = New System.Drawing.Size(109, 16)
		Me.optViewSingle.TabIndex = 13
		Me.optViewSingle.TabStop = True
		Me.optViewSingle.Text = "View Single File"
		Me.optViewSingle.UseVisualStyleBackColor = False
		'
		'frmBatchOptions
		'
		Me.frmBatchOptions.BackColor = System.Drawing.SystemColors.Control
		Me.frmBatchOptions.Controls.Add(Me.optAll)
		Me.frmBatchOptions.Controls.Add(Me.optOnlyBin)
		Me.frmBatchOptions.Controls.Add(Me.optOnlyCpb)
		Me.frmBatchOptions.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmBatchOptions.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmBatchOptions.Location = New System.Drawing.Point(208, 222)
		Me.frmBatchOptions.Name = "frmBatchOptions"
		Me.frmBatchOptions.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmBatchOptions.Size = New System.Drawing.Size(124, 80)
		Me.frmBatchOptions.TabIndex = 8
		Me.frmBatchOptions.TabStop = False
		Me.frmBatchOptions.Text = "Batch Conversion"
		Me.frmBatchOptions.Visible = False
		'
		'optAll
		'
		Me.optAll.BackColor = System.Drawing.SystemColors.Control
		Me.optAll.Cursor = System.Windows.Forms.Cursors.Default
		Me.optAll.Enabled = False
		Me.optAll.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optAll.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optAll.Location = New System.Drawing.Point(24, 49)
		Me.optAll.Name = "optAll"
		Me.optAll.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optAll.Size = New System.Drawing.Size(73, 16)
		Me.optAll.TabIndex = 11
		Me.optAll.TabStop = True
		Me.optAll.Text = "All Files"
		Me.optAll.UseVisualStyleBackColor = False
		'
		'optOnlyBin
		'
		Me.optOnlyBin.BackColor = System.Drawing.SystemColors.Control
		Me.optOnlyBin.Cursor = System.Windows.Forms.Cursors.Default
		Me.optOnlyBin.Enabled = False
		Me.optOnlyBin.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optOnlyBin.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optOnlyBin.Location = New System.Drawing.Point(24, 32)
		Me.optOnlyBin.Name = "optOnlyBin"
		Me.optOnlyBin.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optOnlyBin.Size = New System.Drawing.Size(96, 18)
		Me.optOnlyBin.TabIndex = 10
		Me.optOnlyBin.TabStop = True
		Me.optOnlyBin.Text = "Only .bin files"
		Me.optOnlyBin.UseVisualStyleBackColor = False
		Me.optOnlyBin.Visible = False
		'
		'optOnlyCpb
		'
		Me.optOnlyCpb.BackColor = System.Drawing.SystemColors.Control
		Me.optOnlyCpb.Checked = True
		Me.optOnlyCpb.Cursor = System.Windows.Forms.Cursors.Default
		Me.optOnlyCpb.Enabled = False
		Me.optOnlyCpb.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optOnlyCpb.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optOnlyCpb.Location = New System.Drawing.Point(24, 15)
		Me.optOnlyCpb.Name = "optOnlyCpb"
		Me.optOnlyCpb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optOnlyCpb.Size = New System.Drawing.Size(96, 17)
		Me.optOnlyCpb.TabIndex = 9
		Me.optOnlyCpb.TabStop = True
		Me.optOnlyCpb.Text = "Only .cpb files"
		Me.optOnlyCpb.UseVisualStyleBackColor = False
		'
		'cmdConvert
		'
		Me.cmdConvert.BackColor = System.Drawing.SystemColors.Control
		Me.cmdConvert.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdConvert.Enabled = False
		Me.cmdConvert.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdConvert.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdConvert.Location = New System.Drawing.Point(44, 19)
		Me.cmdConvert.Name = "cmdConvert"
		Me.cmdConvert.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdConvert.Size = New System.Drawing.Size(73, 39)
		Me.cmdConvert.TabIndex = 4
		Me.cmdConvert.Text = "P2k Convert"
		Me.cmdConvert.UseVisualStyleBackColor = False
		'
		'cmdDestBrowse
		'
		Me.cmdDestBrowse.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDestBrowse.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdDestBrowse.Enabled = False
		Me.cmdDestBrowse.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdDestBrowse.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDestBrowse.Location = New System.Drawing.Point(414, 91)
		Me.cmdDestBrowse.Name = "cmdDestBrowse"
		Me.cmdDestBrowse.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDestBrowse.Size = New System.Drawing.Size(31, 25)
		Me.cmdDestBrowse.TabIndex = 3
		Me.cmdDestBrowse.Text = "..."
		Me.cmdDestBrowse.UseVisualStyleBackColor = False
		'
		'cmdSourceBrowse
		'
		Me.cmdSourceBrowse.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSourceBrowse.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSourceBrowse.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSourceBrowse.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSourceBrowse.Location = New System.Drawing.Point(414, 41)
		Me.cmdSourceBrowse.Name = "cmdSourceBrowse"
		Me.cmdSourceBrowse.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSourceBrowse.Size = New System.Drawing.Size(31, 25)
		Me.cmdSourceBrowse.TabIndex = 2
		Me.cmdSourceBrowse.Text = "..."
		Me.cmdSourceBrowse.UseVisualStyleBackColor = False
		'
		'txtDest
		'
		Me.txtDest.AcceptsReturn = True
		Me.txtDest.BackColor = System.Drawing.SystemColors.Window
		Me.txtDest.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDest.Enabled = False
		Me.txtDest.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDest.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDest.Location = New System.Drawing.Point(15, 96)
		Me.txtDest.MaxLength = 0
		Me.txtDest.Name = "txtDest"
		Me.txtDest.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDest.Size = New System.Drawing.Size(385, 20)
		Me.txtDest.TabIndex = 1
		'
		'txtSource
		'
		Me.txtSource.AcceptsReturn = True
		Me.txtSource.BackColor = System.Drawing.SystemColors.Window
		Me.txtSource.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSource.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtSource.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSource.Location = New System.Drawing.Point(15, 46)
		Me.txtSource.MaxLength = 0
		Me.txtSource.Name = "txtSource"
		Me.txtSource.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSource.Size = New System.Drawing.Size(382, 20)
		Me.txtSource.TabIndex = 0
		'
		'lblDestDir
		'
		Me.lblDestDir.BackColor = System.Drawing.SystemColors.Control
		Me.lblDestDir.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDestDir.Enabled = False
		Me.lblDestDir.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDestDir.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDestDir.Location = New System.Drawing.Point(15, 80)
		Me.lblDestDir.Name = "lblDestDir"
		Me.lblDestDir.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDestDir.Size = New System.Drawing.Size(274, 13)
		Me.lblDestDir.TabIndex = 7
		Me.lblDestDir.Text = "Output Directory for Call Performance Information files"
		'
		'lblSourceFile
		'
		Me.lblSourceFile.BackColor = System.Drawing.SystemColors.Control
		Me.lblSourceFile.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSourceFile.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSourceFile.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSourceFile.Location = New System.Drawing.Point(15, 27)
		Me.lblSourceFile.Name = "lblSourceFile"
		Me.lblSourceFile.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSourceFile.Size = New System.Drawing.Size(271, 19)
		Me.lblSourceFile.TabIndex = 6
		Me.lblSourceFile.Text = "Source File"
		'
		'ProgressBar
		'
		Me.ProgressBar.Location = New System.Drawing.Point(19, 310)
		Me.ProgressBar.Name = "ProgressBar"
		Me.ProgressBar.Size = New System.Drawing.Size(313, 24)
		Me.ProgressBar.TabIndex = 16
		Me.ProgressBar.Visible = False
		'
		'lblParsefromComputerFile
		'
		Me.lblParsefromComputerFile.BackColor = System.Drawing.SystemColors.Control
		Me.lblParsefromComputerFile.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblParsefromComputerFile.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblParsefromComputerFile.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblParsefromComputerFile.Location = New System.Drawing.Point(16, 8)
		Me.lblParsefromComputerFile.Name = "lblParsefromComputerFile"
		Me.lblParsefromComputerFile.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblParsefromComputerFile.Size = New System.Drawing.Size(352, 19)
		Me.lblParsefromComputerFile.TabIndex = 17
		Me.lblParsefromComputerFile.Text = "Use this section to parse files from your computer hard drive."
		'
		'Line1
		'
		Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.Location = New System.Drawing.Point(12, 342)
		Me.Line1.Name = "Line1"
		Me.Line1.Size = New System.Drawing.Size(440, 2)
		Me.Line1.TabIndex = 18
		'
		'lblParsefromPhoneFile
		'
		Me.lblParsefromPhoneFile.BackColor = System.Drawing.SystemColors.Control
		Me.lblParsefromPhoneFile.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblParsefromPhoneFile.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblParsefromPhoneFile.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblParsefromPhoneFile.Location = New System.Drawing.Point(20, 350)
		Me.lblParsefromPhoneFile.Name = "lblParsefromPhoneFile"
		Me.lblParsefromPhoneFile.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblParsefromPhoneFile.Size = New System.Drawing.Size(352, 20)
		Me.lblParsefromPhoneFile.TabIndex = 19
		Me.lblParsefromPhoneFile.Text = "Use this section to download and parse the file from a phone."
		'
		'cmdDownloadandConvert
		'
		Me.cmdDownloadandConvert.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDownloadandConvert.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdDownloadandConvert.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdDownloadandConvert.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDownloadandConvert.Location = New System.Drawing.Point(44, 414)
		Me.cmdDownloadandConvert.Name = "cmdDownloadandConvert"
		Me.cmdDownloadandConvert.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDownloadandConvert.Size = New System.Drawing.Size(160, 26)
		Me.cmdDownloadandConvert.TabIndex = 20
		Me.cmdDownloadandConvert.Text = "Download and Convert"
		Me.cmdDownloadandConvert.UseVisualStyleBackColor = False
		'
		'MainMenu1
		'
		Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuSettings})
		'
		'MenuSettings
		'
		Me.MenuSettings.Index = 0
		Me.MenuSettings.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.MenuItem8, Me.MenuItem3, Me.MenuItem5})
		Me.MenuSettings.Text = "Settings"
		'
		'MenuItem2
		'
		Me.MenuItem2.Index = 0
		Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuGNPOUSB, Me.MenuPSTUSB, Me.MenuMLinkUSB})
		Me.MenuItem2.Text = "USB"
		'
		'MenuGNPOUSB
		'
		Me.MenuGNPOUSB.Index = 0
		Me.MenuGNPOUSB.Text = "GNPO USB Driver"
		'
		'MenuPSTUSB
		'
		Me.MenuPSTUSB.Index = 1
		Me.MenuPSTUSB.Text = "PST USB Driver"
		'
		'MenuMLinkUSB
		'
		Me.MenuMLinkUSB.Index = 2
		Me.MenuMLinkUSB.Text = "M Link USB Driver"
		'
		'MenuItem8
		'
		Me.MenuItem8.Index = 1
		Me.MenuItem8.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuGNPOBLAN, Me.MenuPSTBLAN, Me.MenuMLinkBLAN})
		Me.MenuItem8.Text = "TCPIP over USB (BLAN)"
		'
		'MenuGNPOBLAN
		'
		Me.MenuGNPOBLAN.Index = 0
		Me.MenuGNPOBLAN.Text = "GNPO BLAN Driver"
		'
		'MenuPSTBLAN
		'
		Me.MenuPSTBLAN.Index = 1
		Me.MenuPSTBLAN.Text = "PST BLAN Driver"
		'
		'MenuMLinkBLAN
		'
		Me.MenuMLinkBLAN.Index = 2
		Me.MenuMLinkBLAN.Text = "M Link BLAN Driver"
		'
		'MenuItem3
		'
		Me.MenuItem3.Index = 2
		Me.MenuItem3.Text = "-"
		'
		'MenuItem5
		'
		Me.MenuItem5.Index = 3
		Me.MenuItem5.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuCmdFormatP2K, Me.MenuCmdFormatP2K05})
		Me.MenuItem5.Text = "Command Format"
		'
		'MenuCmdFormatP2K
		'
		Me.MenuCmdFormatP2K.Index = 0
		Me.MenuCmdFormatP2K.Text = "P2K"
		'
		'MenuCmdFormatP2K05
		'
		Me.MenuCmdFormatP2K05.Index = 1
		Me.MenuCmdFormatP2K05.Text = "P2K05"
		'
		'LabelNotice
		'
		Me.LabelNotice.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelNotice.Location = New System.Drawing.Point(12, 454)
		Me.LabelNotice.Name = "LabelNotice"
		Me.LabelNotice.Size = New System.Drawing.Size(432, 33)
		Me.LabelNotice.TabIndex = 22
		Me.LabelNotice.Text = "This parser supports files with magic numers of CallDropLogFile, and CallDropLog_" & _
			"001-005."
		'
		'lblRadioConnection
		'
		Me.lblRadioConnection.Location = New System.Drawing.Point(364, 410)
		Me.lblRadioConnection.Name = "lblRadioConnection"
		Me.lblRadioConnection.Size = New System.Drawing.Size(64, 30)
		Me.lblRadioConnection.TabIndex = 58
		Me.lblRadioConnection.Text = "Radio Detection"
		'
		'PictureBoxRadioConnection
		'
		Me.PictureBoxRadioConnection.Location = New System.Drawing.Point(338, 414)
		Me.PictureBoxRadioConnection.Name = "PictureBoxRadioConnection"
		Me.PictureBoxRadioConnection.Size = New System.Drawing.Size(20, 21)
		Me.PictureBoxRadioConnection.TabIndex = 57
		Me.PictureBoxRadioConnection.TabStop = False
		'
		'Cb_FileName
		'
		Me.Cb_FileName.FormattingEnabled = True
		Me.Cb_FileName.Items.AddRange(New Object() {"/a/mobile/call_drop_logging.bin", "/ezxlocal/opprof/2G_CALL_DROP_2g_call_drop_generic_file.bin", "/ezxlocal/opprof/MMINS_count_file.bin", "/ezxlocal/opprof/MMINS_timer_file.bin", "/ezxlocal/opprof/MMINS_cc_call_drop_generic_file.bin"})
		Me.Cb_FileName.Location = New System.Drawing.Point(44, 372)
		Me.Cb_FileName.Name = "Cb_FileName"
		Me.Cb_FileName.Size = New System.Drawing.Size(384, 22)
		Me.Cb_FileName.TabIndex = 62
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.cmdConvert)
		Me.GroupBox1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox1.Location = New System.Drawing.Point(15, 122)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(170, 94)
		Me.GroupBox1.TabIndex = 65
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "P2k Conversion"
		'
		'GroupBox2
		'
		Me.GroupBox2.Controls.Add(Me.Cb_FileType)
		Me.GroupBox2.Controls.Add(Me.cmdConvertLJ)
		Me.GroupBox2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox2.Location = New System.Drawing.Point(221, 122)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.Size = New System.Drawing.Size(200, 94)
		Me.GroupBox2.TabIndex = 66
		Me.GroupBox2.TabStop = False
		Me.GroupBox2.Text = "Linux Java Conversion"
		'
		'Cb_FileType
		'
		Me.Cb_FileType.FormattingEnabled = True
		Me.Cb_FileType.Items.AddRange(New Object() {"", "2G CALL DROP GENERIC FILE", "MMINS COUNT FILE", "MMINS TIMER FILE", "MMINS CC CALL DROP GENERIC FILE"})
		Me.Cb_FileType.Location = New System.Drawing.Point(26, 66)
		Me.Cb_FileType.Name = "Cb_FileType"
		Me.Cb_FileType.Size = New System.Drawing.Size(150, 22)
		Me.Cb_FileType.TabIndex = 63
		Me.Cb_FileType.Visible = False
		'
		'cmdConvertLJ
		'
		Me.cmdConvertLJ.BackColor = System.Drawing.SystemColors.Control
		Me.cmdConvertLJ.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdConvertLJ.Enabled = False
		Me.cmdConvertLJ.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdConvertLJ.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdConvertLJ.Location = New System.Drawing.Point(64, 19)
		Me.cmdConvertLJ.Name = "cmdConvertLJ"
		Me.cmdConvertLJ.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdConvertLJ.Size = New System.Drawing.Size(73, 39)
		Me.cmdConvertLJ.TabIndex = 5
		Me.cmdConvertLJ.Text = "LJ Convert"
		Me.cmdConvertLJ.UseVisualStyleBackColor = False
		'
		'FormMain
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(460, 496)
		Me.Controls.Add(Me.GroupBox2)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.Cb_FileName)
		Me.Controls.Add(Me.lblRadioConnection)
		Me.Controls.Add(Me.PictureBoxRadioConnection)
		Me.Controls.Add(Me.LabelNotice)
		Me.Controls.Add(Me.cmdDownloadandConvert)
		Me.Controls.Add(Me.lblParsefromPhoneFile)
		Me.Controls.Add(Me.Line1)
		Me.Controls.Add(Me.lblParsefromComputerFile)
		Me.Controls.Add(Me.ProgressBar)
		Me.Controls.Add(Me.frmOperation)
		Me.Controls.Add(Me.frmBatchOptions)
		Me.Controls.Add(Me.cmdDestBrowse)
		Me.Controls.Add(Me.cmdSourceBrowse)
		Me.Controls.Add(Me.txtDest)
		Me.Controls.Add(Me.txtSource)
		Me.Controls.Add(Me.lblDestDir)
		Me.Controls.Add(Me.lblSourceFile)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(11, 57)
		Me.MaximizeBox = False
		Me.Menu = Me.MainMenu1
		Me.Name = "FormMain"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Call Performance Buffer Converter"
		Me.frmOperation.ResumeLayout(False)
		Me.frmBatchOptions.ResumeLayout(False)
		CType(Me.PictureBoxRadioConnection, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox2.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
