<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class FormMain
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public WithEvents optBatch As System.Windows.Forms.RadioButton
    Public WithEvents optViewSingle As System.Windows.Forms.RadioButton
    Public WithEvents optAll As System.Windows.Forms.RadioButton
    Public WithEvents txtSource As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Public WithEvents frmOperation As System.Windows.Forms.GroupBox
    Public WithEvents frmBatchOptions As System.Windows.Forms.GroupBox
    Public WithEvents cmdConvert As System.Windows.Forms.Button
    Public WithEvents cmdSourceBrowse As System.Windows.Forms.Button
    Public WithEvents lblSourceFile As System.Windows.Forms.Label
    Public WithEvents optOnlyCpb As System.Windows.Forms.RadioButton
    Public WithEvents lblParsefromComputerFile As System.Windows.Forms.Label
    Public WithEvents Line1 As System.Windows.Forms.Label
    Public WithEvents lblParsefromPhoneFile As System.Windows.Forms.Label
    Public WithEvents cmdDownloadandConvert As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents LabelNotice As System.Windows.Forms.Label
    Friend WithEvents Cb_FileName As System.Windows.Forms.ComboBox
    Public WithEvents cmdConvertLJ As System.Windows.Forms.Button
    Friend WithEvents TextBoxStatus As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxStatusDC As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents cmdConvertAND As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.frmOperation = New System.Windows.Forms.GroupBox
        Me.optBatch = New System.Windows.Forms.RadioButton
        Me.optViewSingle = New System.Windows.Forms.RadioButton
        Me.frmBatchOptions = New System.Windows.Forms.GroupBox
        Me.optAll = New System.Windows.Forms.RadioButton
        Me.optOnlyCpb = New System.Windows.Forms.RadioButton
        Me.cmdConvert = New System.Windows.Forms.Button
        Me.cmdSourceBrowse = New System.Windows.Forms.Button
        Me.txtSource = New System.Windows.Forms.TextBox
        Me.lblSourceFile = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.lblParsefromComputerFile = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me.lblParsefromPhoneFile = New System.Windows.Forms.Label
        Me.cmdDownloadandConvert = New System.Windows.Forms.Button
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.LabelNotice = New System.Windows.Forms.Label
        Me.Cb_FileName = New System.Windows.Forms.ComboBox
        Me.cmdConvertAND = New System.Windows.Forms.Button
        Me.cmdConvertLJ = New System.Windows.Forms.Button
        Me.TextBoxStatus = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxStatusDC = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.frmOperation.SuspendLayout()
        Me.frmBatchOptions.SuspendLayout()
        Me.SuspendLayout()
        '
        'frmOperation
        '
        Me.frmOperation.BackColor = System.Drawing.SystemColors.Control
        Me.frmOperation.Controls.Add(Me.optBatch)
        Me.frmOperation.Controls.Add(Me.optViewSingle)
        Me.frmOperation.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmOperation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmOperation.Location = New System.Drawing.Point(30, 130)
        Me.frmOperation.Name = "frmOperation"
        Me.frmOperation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmOperation.Size = New System.Drawing.Size(147, 58)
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
        Me.optBatch.Location = New System.Drawing.Point(8, 35)
        Me.optBatch.Name = "optBatch"
        Me.optBatch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optBatch.Size = New System.Drawing.Size(133, 16)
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
        Me.optViewSingle.Location = New System.Drawing.Point(8, 18)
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
        Me.frmBatchOptions.Controls.Add(Me.optOnlyCpb)
        Me.frmBatchOptions.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmBatchOptions.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmBatchOptions.Location = New System.Drawing.Point(190, 130)
        Me.frmBatchOptions.Name = "frmBatchOptions"
        Me.frmBatchOptions.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmBatchOptions.Size = New System.Drawing.Size(124, 58)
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
        Me.optAll.Location = New System.Drawing.Point(24, 32)
        Me.optAll.Name = "optAll"
        Me.optAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAll.Size = New System.Drawing.Size(73, 16)
        Me.optAll.TabIndex = 11
        Me.optAll.TabStop = True
        Me.optAll.Text = "All Files"
        Me.optAll.UseVisualStyleBackColor = False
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
        Me.cmdConvert.Location = New System.Drawing.Point(30, 85)
        Me.cmdConvert.Name = "cmdConvert"
        Me.cmdConvert.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdConvert.Size = New System.Drawing.Size(86, 39)
        Me.cmdConvert.TabIndex = 4
        Me.cmdConvert.Text = "Convert P2K Legacy"
        Me.cmdConvert.UseVisualStyleBackColor = False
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
        Me.Line1.Location = New System.Drawing.Point(12, 266)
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
        Me.lblParsefromPhoneFile.Location = New System.Drawing.Point(20, 281)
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
        Me.cmdDownloadandConvert.Location = New System.Drawing.Point(109, 332)
        Me.cmdDownloadandConvert.Name = "cmdDownloadandConvert"
        Me.cmdDownloadandConvert.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDownloadandConvert.Size = New System.Drawing.Size(160, 26)
        Me.cmdDownloadandConvert.TabIndex = 20
        Me.cmdDownloadandConvert.Text = "Download and Convert"
        Me.cmdDownloadandConvert.UseVisualStyleBackColor = False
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
        'Cb_FileName
        '
        Me.Cb_FileName.FormattingEnabled = True
        Me.Cb_FileName.Items.AddRange(New Object() {"P2K-/a/mobile/call_drop_logging.bin", "LJ-/ezxlocal/opprof/2G_CALL_DROP_2g_call_drop_generic_file.bin", "LJ-/ezxlocal/opprof/MMINS_count_file.bin", "LJ-/ezxlocal/opprof/MMINS_timer_file.bin", "LJ-/ezxlocal/opprof/MMINS_cc_call_drop_generic_file.bin", "LJ-/ezxlocal/opprof/3G_CALL_DROP_3g_call_drop_generic_file.bin"})
        Me.Cb_FileName.Location = New System.Drawing.Point(15, 304)
        Me.Cb_FileName.Name = "Cb_FileName"
        Me.Cb_FileName.Size = New System.Drawing.Size(384, 22)
        Me.Cb_FileName.TabIndex = 62
        '
        'cmdConvertAND
        '
        Me.cmdConvertAND.BackColor = System.Drawing.SystemColors.Control
        Me.cmdConvertAND.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdConvertAND.Enabled = False
        Me.cmdConvertAND.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdConvertAND.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdConvertAND.Location = New System.Drawing.Point(241, 85)
        Me.cmdConvertAND.Name = "cmdConvertAND"
        Me.cmdConvertAND.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdConvertAND.Size = New System.Drawing.Size(73, 39)
        Me.cmdConvertAND.TabIndex = 64
        Me.cmdConvertAND.Text = "Convert Android"
        Me.cmdConvertAND.UseVisualStyleBackColor = False
        '
        'cmdConvertLJ
        '
        Me.cmdConvertLJ.BackColor = System.Drawing.SystemColors.Control
        Me.cmdConvertLJ.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdConvertLJ.Enabled = False
        Me.cmdConvertLJ.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdConvertLJ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdConvertLJ.Location = New System.Drawing.Point(139, 85)
        Me.cmdConvertLJ.Name = "cmdConvertLJ"
        Me.cmdConvertLJ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdConvertLJ.Size = New System.Drawing.Size(73, 39)
        Me.cmdConvertLJ.TabIndex = 5
        Me.cmdConvertLJ.Text = "Convert LJ"
        Me.cmdConvertLJ.UseVisualStyleBackColor = False
        '
        'TextBoxStatus
        '
        Me.TextBoxStatus.Location = New System.Drawing.Point(15, 221)
        Me.TextBoxStatus.Name = "TextBoxStatus"
        Me.TextBoxStatus.Size = New System.Drawing.Size(429, 20)
        Me.TextBoxStatus.TabIndex = 65
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(16, 199)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(271, 19)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "Status"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(16, 368)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(271, 19)
        Me.Label2.TabIndex = 68
        Me.Label2.Text = "Status"
        '
        'TextBoxStatusDC
        '
        Me.TextBoxStatusDC.Location = New System.Drawing.Point(15, 390)
        Me.TextBoxStatusDC.Name = "TextBoxStatusDC"
        Me.TextBoxStatusDC.Size = New System.Drawing.Size(429, 20)
        Me.TextBoxStatusDC.TabIndex = 67
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(12, 430)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(440, 2)
        Me.Label3.TabIndex = 69
        '
        'FormMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(460, 496)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxStatusDC)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxStatus)
        Me.Controls.Add(Me.cmdConvertAND)
        Me.Controls.Add(Me.cmdConvert)
        Me.Controls.Add(Me.cmdConvertLJ)
        Me.Controls.Add(Me.Cb_FileName)
        Me.Controls.Add(Me.LabelNotice)
        Me.Controls.Add(Me.cmdDownloadandConvert)
        Me.Controls.Add(Me.lblParsefromPhoneFile)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.lblParsefromComputerFile)
        Me.Controls.Add(Me.frmOperation)
        Me.Controls.Add(Me.frmBatchOptions)
        Me.Controls.Add(Me.cmdSourceBrowse)
        Me.Controls.Add(Me.txtSource)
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
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
