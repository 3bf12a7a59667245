<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class FormFlash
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
	Public WithEvents cmdBrowseFlashFile As System.Windows.Forms.Button
	Public WithEvents txtFlash As System.Windows.Forms.TextBox
	Public WithEvents cmdFlash As System.Windows.Forms.Button
	Public WithEvents frmRAMDownload As System.Windows.Forms.GroupBox
	Public WithEvents lblStatus As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormFlash))
        Me.frmRAMDownload = New System.Windows.Forms.GroupBox
        Me.cmdBrowseFlashFile = New System.Windows.Forms.Button
        Me.txtFlash = New System.Windows.Forms.TextBox
        Me.cmdFlash = New System.Windows.Forms.Button
        Me.lblStatus = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.frmRAMDownload.SuspendLayout()
        Me.SuspendLayout()
        '
        'frmRAMDownload
        '
        Me.frmRAMDownload.BackColor = System.Drawing.SystemColors.Control
        Me.frmRAMDownload.Controls.Add(Me.cmdBrowseFlashFile)
        Me.frmRAMDownload.Controls.Add(Me.txtFlash)
        Me.frmRAMDownload.Controls.Add(Me.cmdFlash)
        Me.frmRAMDownload.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRAMDownload.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRAMDownload.Location = New System.Drawing.Point(8, 64)
        Me.frmRAMDownload.Name = "frmRAMDownload"
        Me.frmRAMDownload.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRAMDownload.Size = New System.Drawing.Size(721, 80)
        Me.frmRAMDownload.TabIndex = 0
        Me.frmRAMDownload.TabStop = False
        '
        'cmdBrowseFlashFile
        '
        Me.cmdBrowseFlashFile.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBrowseFlashFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBrowseFlashFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBrowseFlashFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBrowseFlashFile.Location = New System.Drawing.Point(320, 44)
        Me.cmdBrowseFlashFile.Name = "cmdBrowseFlashFile"
        Me.cmdBrowseFlashFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBrowseFlashFile.Size = New System.Drawing.Size(58, 21)
        Me.cmdBrowseFlashFile.TabIndex = 3
        Me.cmdBrowseFlashFile.Text = "Browse"
        Me.cmdBrowseFlashFile.UseVisualStyleBackColor = False
        '
        'txtFlash
        '
        Me.txtFlash.AcceptsReturn = True
        Me.txtFlash.BackColor = System.Drawing.SystemColors.Window
        Me.txtFlash.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFlash.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFlash.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFlash.Location = New System.Drawing.Point(8, 16)
        Me.txtFlash.MaxLength = 0
        Me.txtFlash.Name = "txtFlash"
        Me.txtFlash.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFlash.Size = New System.Drawing.Size(700, 21)
        Me.txtFlash.TabIndex = 2
        Me.txtFlash.Text = "<No File Selected>"
        '
        'cmdFlash
        '
        Me.cmdFlash.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFlash.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFlash.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFlash.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFlash.Location = New System.Drawing.Point(384, 44)
        Me.cmdFlash.Name = "cmdFlash"
        Me.cmdFlash.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFlash.Size = New System.Drawing.Size(49, 21)
        Me.cmdFlash.TabIndex = 1
        Me.cmdFlash.Text = "Flash"
        Me.cmdFlash.UseVisualStyleBackColor = False
        '
        'lblStatus
        '
        Me.lblStatus.BackColor = System.Drawing.SystemColors.Control
        Me.lblStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStatus.Location = New System.Drawing.Point(8, 152)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStatus.Size = New System.Drawing.Size(721, 41)
        Me.lblStatus.TabIndex = 5
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(713, 49)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'FormFlash
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(737, 207)
        Me.Controls.Add(Me.frmRAMDownload)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.Name = "FormFlash"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Flash Phone Window"
        Me.frmRAMDownload.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
