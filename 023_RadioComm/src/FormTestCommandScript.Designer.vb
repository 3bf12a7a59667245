<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTestCommandScript
Inherits System.Windows.Forms.Form

  'Form overrides dispose to clean up the component list.
  Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
    If Disposing Then
      If Not components Is Nothing Then
        components.Dispose()
      End If
    End If
    MyBase.Dispose(Disposing)
  End Sub
  Public WithEvents optScriptP2K As System.Windows.Forms.RadioButton
  Public WithEvents optScriptQC As System.Windows.Forms.RadioButton
  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer
  Public WithEvents Frame1 As System.Windows.Forms.GroupBox
  Public WithEvents optCompleteLogFile As System.Windows.Forms.RadioButton
  Public WithEvents optBasicLogFile As System.Windows.Forms.RadioButton
  Public WithEvents optNoLogFile As System.Windows.Forms.RadioButton
  Public WithEvents cmdRunScript As System.Windows.Forms.Button
  Public WithEvents txtTimeBetweenCommands As System.Windows.Forms.TextBox
  Public WithEvents chkStopOnFail As System.Windows.Forms.CheckBox
  Public WithEvents txtTestScript As System.Windows.Forms.TextBox
  Public WithEvents cmdBrowseTestScripts As System.Windows.Forms.Button
  Public WithEvents lblLogFile As System.Windows.Forms.Label
  Public WithEvents lblTimeBetweenCommands As System.Windows.Forms.Label
  Public WithEvents lblCurrentLoopCount As System.Windows.Forms.Label
  Public WithEvents Line1 As System.Windows.Forms.Label
  Public WithEvents lblLoopCount As System.Windows.Forms.Label
  Public WithEvents lblTestScriptOptions As System.Windows.Forms.Label
  Public WithEvents frmTestScript As System.Windows.Forms.GroupBox
  Friend WithEvents UpDownLoopCount As System.Windows.Forms.NumericUpDown
  Friend WithEvents prgTestScript As System.Windows.Forms.ProgressBar
  Public WithEvents cmdStopScript As System.Windows.Forms.Button
  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
  Me.Frame1 = New System.Windows.Forms.GroupBox
  Me.optScriptP2K = New System.Windows.Forms.RadioButton
  Me.optScriptQC = New System.Windows.Forms.RadioButton
  Me.frmTestScript = New System.Windows.Forms.GroupBox
  Me.cmdStopScript = New System.Windows.Forms.Button
  Me.prgTestScript = New System.Windows.Forms.ProgressBar
  Me.UpDownLoopCount = New System.Windows.Forms.NumericUpDown
  Me.optCompleteLogFile = New System.Windows.Forms.RadioButton
  Me.optBasicLogFile = New System.Windows.Forms.RadioButton
  Me.optNoLogFile = New System.Windows.Forms.RadioButton
  Me.cmdRunScript = New System.Windows.Forms.Button
  Me.txtTimeBetweenCommands = New System.Windows.Forms.TextBox
  Me.chkStopOnFail = New System.Windows.Forms.CheckBox
  Me.txtTestScript = New System.Windows.Forms.TextBox
  Me.cmdBrowseTestScripts = New System.Windows.Forms.Button
  Me.lblLogFile = New System.Windows.Forms.Label
  Me.lblTimeBetweenCommands = New System.Windows.Forms.Label
  Me.lblCurrentLoopCount = New System.Windows.Forms.Label
  Me.Line1 = New System.Windows.Forms.Label
  Me.lblLoopCount = New System.Windows.Forms.Label
  Me.lblTestScriptOptions = New System.Windows.Forms.Label
  Me.Frame1.SuspendLayout()
  Me.frmTestScript.SuspendLayout()
  CType(Me.UpDownLoopCount, System.ComponentModel.ISupportInitialize).BeginInit()
  Me.SuspendLayout()
  '
  'Frame1
  '
  Me.Frame1.BackColor = System.Drawing.SystemColors.Control
  Me.Frame1.Controls.Add(Me.optScriptP2K)
  Me.Frame1.Controls.Add(Me.optScriptQC)
  Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
  Me.Frame1.Location = New System.Drawing.Point(24, 8)
  Me.Frame1.Name = "Frame1"
  Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
  Me.Frame1.Size = New System.Drawing.Size(161, 57)
  Me.Frame1.TabIndex = 13
  Me.Frame1.TabStop = False
  Me.Frame1.Text = "Select Script Type"
  '
  'optScriptP2K
  '
  Me.optScriptP2K.BackColor = System.Drawing.SystemColors.Control
  Me.optScriptP2K.Checked = True
  Me.optScriptP2K.Cursor = System.Windows.Forms.Cursors.Default
  Me.optScriptP2K.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.optScriptP2K.ForeColor = System.Drawing.SystemColors.ControlText
  Me.optScriptP2K.Location = New System.Drawing.Point(5, 16)
  Me.optScriptP2K.Name = "optScriptP2K"
  Me.optScriptP2K.RightToLeft = System.Windows.Forms.RightToLeft.No
  Me.optScriptP2K.Size = New System.Drawing.Size(148, 17)
  Me.optScriptP2K.TabIndex = 15
  Me.optScriptP2K.TabStop = True
  Me.optScriptP2K.Text = "Motorola P2K Commands"
  Me.optScriptP2K.UseVisualStyleBackColor = False
  '
  'optScriptQC
  '
  Me.optScriptQC.BackColor = System.Drawing.SystemColors.Control
  Me.optScriptQC.Cursor = System.Windows.Forms.Cursors.Default
  Me.optScriptQC.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.optScriptQC.ForeColor = System.Drawing.SystemColors.ControlText
  Me.optScriptQC.Location = New System.Drawing.Point(5, 35)
  Me.optScriptQC.Name = "optScriptQC"
  Me.optScriptQC.RightToLeft = System.Windows.Forms.RightToLeft.No
  Me.optScriptQC.Size = New System.Drawing.Size(134, 17)
  Me.optScriptQC.TabIndex = 14
  Me.optScriptQC.TabStop = True
  Me.optScriptQC.Text = "Qualcomm Commands"
  Me.optScriptQC.UseVisualStyleBackColor = False
  '
  'frmTestScript
  '
  Me.frmTestScript.BackColor = System.Drawing.SystemColors.Control
  Me.frmTestScript.Controls.Add(Me.cmdStopScript)
  Me.frmTestScript.Controls.Add(Me.prgTestScript)
  Me.frmTestScript.Controls.Add(Me.UpDownLoopCount)
  Me.frmTestScript.Controls.Add(Me.optCompleteLogFile)
  Me.frmTestScript.Controls.Add(Me.optBasicLogFile)
  Me.frmTestScript.Controls.Add(Me.optNoLogFile)
  Me.frmTestScript.Controls.Add(Me.cmdRunScript)
  Me.frmTestScript.Controls.Add(Me.txtTimeBetweenCommands)
  Me.frmTestScript.Controls.Add(Me.chkStopOnFail)
  Me.frmTestScript.Controls.Add(Me.txtTestScript)
  Me.frmTestScript.Controls.Add(Me.cmdBrowseTestScripts)
  Me.frmTestScript.Controls.Add(Me.lblLogFile)
  Me.frmTestScript.Controls.Add(Me.lblTimeBetweenCommands)
  Me.frmTestScript.Controls.Add(Me.lblCurrentLoopCount)
  Me.frmTestScript.Controls.Add(Me.Line1)
  Me.frmTestScript.Controls.Add(Me.lblLoopCount)
  Me.frmTestScript.Controls.Add(Me.lblTestScriptOptions)
  Me.frmTestScript.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.frmTestScript.ForeColor = System.Drawing.SystemColors.ControlText
  Me.frmTestScript.Location = New System.Drawing.Point(16, 72)
  Me.frmTestScript.Name = "frmTestScript"
  Me.frmTestScript.RightToLeft = System.Windows.Forms.RightToLeft.No
  Me.frmTestScript.Size = New System.Drawing.Size(233, 283)
  Me.frmTestScript.TabIndex = 0
  Me.frmTestScript.TabStop = False
  Me.frmTestScript.Text = "Run Custom Test Command Scripts"
  '
  'cmdStopScript
  '
  Me.cmdStopScript.BackColor = System.Drawing.SystemColors.Control
  Me.cmdStopScript.Cursor = System.Windows.Forms.Cursors.Default
  Me.cmdStopScript.Enabled = False
  Me.cmdStopScript.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.cmdStopScript.ForeColor = System.Drawing.SystemColors.ControlText
  Me.cmdStopScript.Location = New System.Drawing.Point(160, 56)
  Me.cmdStopScript.Name = "cmdStopScript"
  Me.cmdStopScript.RightToLeft = System.Windows.Forms.RightToLeft.No
  Me.cmdStopScript.Size = New System.Drawing.Size(65, 21)
  Me.cmdStopScript.TabIndex = 24
  Me.cmdStopScript.Text = "Stop Script"
  Me.cmdStopScript.UseVisualStyleBackColor = False
  '
  'prgTestScript
  '
  Me.prgTestScript.Location = New System.Drawing.Point(8, 40)
  Me.prgTestScript.Name = "prgTestScript"
  Me.prgTestScript.Size = New System.Drawing.Size(145, 17)
  Me.prgTestScript.TabIndex = 22
  '
  'UpDownLoopCount
  '
  Me.UpDownLoopCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.UpDownLoopCount.Location = New System.Drawing.Point(8, 198)
  Me.UpDownLoopCount.Maximum = New Decimal(New Integer() {5000000, 0, 0, 0})
  Me.UpDownLoopCount.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
  Me.UpDownLoopCount.Name = "UpDownLoopCount"
  Me.UpDownLoopCount.Size = New System.Drawing.Size(124, 20)
  Me.UpDownLoopCount.TabIndex = 21
  Me.UpDownLoopCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
  Me.UpDownLoopCount.Value = New Decimal(New Integer() {1, 0, 0, 0})
  '
  'optCompleteLogFile
  '
  Me.optCompleteLogFile.BackColor = System.Drawing.SystemColors.Control
  Me.optCompleteLogFile.Cursor = System.Windows.Forms.Cursors.Default
  Me.optCompleteLogFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.optCompleteLogFile.ForeColor = System.Drawing.SystemColors.ControlText
  Me.optCompleteLogFile.Location = New System.Drawing.Point(32, 172)
  Me.optCompleteLogFile.Name = "optCompleteLogFile"
  Me.optCompleteLogFile.RightToLeft = System.Windows.Forms.RightToLeft.No
  Me.optCompleteLogFile.Size = New System.Drawing.Size(160, 17)
  Me.optCompleteLogFile.TabIndex = 18
  Me.optCompleteLogFile.TabStop = True
  Me.optCompleteLogFile.Text = "Complete Log File, all results"
  Me.optCompleteLogFile.UseVisualStyleBackColor = False
  '
  'optBasicLogFile
  '
  Me.optBasicLogFile.BackColor = System.Drawing.SystemColors.Control
  Me.optBasicLogFile.Cursor = System.Windows.Forms.Cursors.Default
  Me.optBasicLogFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.optBasicLogFile.ForeColor = System.Drawing.SystemColors.ControlText
  Me.optBasicLogFile.Location = New System.Drawing.Point(32, 156)
  Me.optBasicLogFile.Name = "optBasicLogFile"
  Me.optBasicLogFile.RightToLeft = System.Windows.Forms.RightToLeft.No
  Me.optBasicLogFile.Size = New System.Drawing.Size(161, 17)
  Me.optBasicLogFile.TabIndex = 17
  Me.optBasicLogFile.TabStop = True
  Me.optBasicLogFile.Text = "Basic Log File, failures only"
  Me.optBasicLogFile.UseVisualStyleBackColor = False
  '
  'optNoLogFile
  '
  Me.optNoLogFile.BackColor = System.Drawing.SystemColors.Control
  Me.optNoLogFile.Checked = True
  Me.optNoLogFile.Cursor = System.Windows.Forms.Cursors.Default
  Me.optNoLogFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.optNoLogFile.ForeColor = System.Drawing.SystemColors.ControlText
  Me.optNoLogFile.Location = New System.Drawing.Point(32, 140)
  Me.optNoLogFile.Name = "optNoLogFile"
  Me.optNoLogFile.RightToLeft = System.Windows.Forms.RightToLeft.No
  Me.optNoLogFile.Size = New System.Drawing.Size(161, 17)
  Me.optNoLogFile.TabIndex = 16
  Me.optNoLogFile.TabStop = True
  Me.optNoLogFile.Text = "No Log File"
  Me.optNoLogFile.UseVisualStyleBackColor = False
  '
  'cmdRunScript
  '
  Me.cmdRunScript.BackColor = System.Drawing.SystemColors.Control
  Me.cmdRunScript.Cursor = System.Windows.Forms.Cursors.Default
  Me.cmdRunScript.Enabled = False
  Me.cmdRunScript.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.cmdRunScript.ForeColor = System.Drawing.SystemColors.ControlText
  Me.cmdRunScript.Location = New System.Drawing.Point(160, 36)
  Me.cmdRunScript.Name = "cmdRunScript"
  Me.cmdRunScript.RightToLeft = System.Windows.Forms.RightToLeft.No
  Me.cmdRunScript.Size = New System.Drawing.Size(65, 21)
  Me.cmdRunScript.TabIndex = 1
  Me.cmdRunScript.Text = "Run Script"
  Me.cmdRunScript.UseVisualStyleBackColor = False
  '
  'txtTimeBetweenCommands
  '
  Me.txtTimeBetweenCommands.AcceptsReturn = True
  Me.txtTimeBetweenCommands.BackColor = System.Drawing.SystemColors.Window
  Me.txtTimeBetweenCommands.Cursor = System.Windows.Forms.Cursors.IBeam
  Me.txtTimeBetweenCommands.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.txtTimeBetweenCommands.ForeColor = System.Drawing.SystemColors.WindowText
  Me.txtTimeBetweenCommands.Location = New System.Drawing.Point(13, 224)
  Me.txtTimeBetweenCommands.MaxLength = 0
  Me.txtTimeBetweenCommands.Name = "txtTimeBetweenCommands"
  Me.txtTimeBetweenCommands.RightToLeft = System.Windows.Forms.RightToLeft.No
  Me.txtTimeBetweenCommands.Size = New System.Drawing.Size(60, 20)
  Me.txtTimeBetweenCommands.TabIndex = 6
  Me.txtTimeBetweenCommands.Text = "0"
  Me.txtTimeBetweenCommands.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
  '
  'chkStopOnFail
  '
  Me.chkStopOnFail.BackColor = System.Drawing.SystemColors.Control
  Me.chkStopOnFail.Checked = True
  Me.chkStopOnFail.CheckState = System.Windows.Forms.CheckState.Checked
  Me.chkStopOnFail.Cursor = System.Windows.Forms.Cursors.Default
  Me.chkStopOnFail.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.chkStopOnFail.ForeColor = System.Drawing.SystemColors.ControlText
  Me.chkStopOnFail.Location = New System.Drawing.Point(32, 80)
  Me.chkStopOnFail.Name = "chkStopOnFail"
  Me.chkStopOnFail.RightToLeft = System.Windows.Forms.RightToLeft.No
  Me.chkStopOnFail.Size = New System.Drawing.Size(89, 17)
  Me.chkStopOnFail.TabIndex = 4
  Me.chkStopOnFail.Text = "Stop On Fail"
  Me.chkStopOnFail.UseVisualStyleBackColor = False
  '
  'txtTestScript
  '
  Me.txtTestScript.AcceptsReturn = True
  Me.txtTestScript.BackColor = System.Drawing.SystemColors.Window
  Me.txtTestScript.Cursor = System.Windows.Forms.Cursors.IBeam
  Me.txtTestScript.Enabled = False
  Me.txtTestScript.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.txtTestScript.ForeColor = System.Drawing.SystemColors.WindowText
  Me.txtTestScript.Location = New System.Drawing.Point(8, 16)
  Me.txtTestScript.MaxLength = 0
  Me.txtTestScript.Name = "txtTestScript"
  Me.txtTestScript.RightToLeft = System.Windows.Forms.RightToLeft.No
  Me.txtTestScript.Size = New System.Drawing.Size(145, 20)
  Me.txtTestScript.TabIndex = 3
  Me.txtTestScript.Text = "<No Script Selected>"
  '
  'cmdBrowseTestScripts
  '
  Me.cmdBrowseTestScripts.BackColor = System.Drawing.SystemColors.Control
  Me.cmdBrowseTestScripts.Cursor = System.Windows.Forms.Cursors.Default
  Me.cmdBrowseTestScripts.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.cmdBrowseTestScripts.ForeColor = System.Drawing.SystemColors.ControlText
  Me.cmdBrowseTestScripts.Location = New System.Drawing.Point(160, 16)
  Me.cmdBrowseTestScripts.Name = "cmdBrowseTestScripts"
  Me.cmdBrowseTestScripts.RightToLeft = System.Windows.Forms.RightToLeft.No
  Me.cmdBrowseTestScripts.Size = New System.Drawing.Size(65, 21)
  Me.cmdBrowseTestScripts.TabIndex = 2
  Me.cmdBrowseTestScripts.Text = "Browse"
  Me.cmdBrowseTestScripts.UseVisualStyleBackColor = False
  '
  'lblLogFile
  '
  Me.lblLogFile.BackColor = System.Drawing.SystemColors.Control
  Me.lblLogFile.Cursor = System.Windows.Forms.Cursors.Default
  Me.lblLogFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.lblLogFile.ForeColor = System.Drawing.SystemColors.ControlText
  Me.lblLogFile.Location = New System.Drawing.Point(32, 100)
  Me.lblLogFile.Name = "lblLogFile"
  Me.lblLogFile.RightToLeft = System.Windows.Forms.RightToLeft.No
  Me.lblLogFile.Size = New System.Drawing.Size(195, 37)
  Me.lblLogFile.TabIndex = 19
  Me.lblLogFile.Text = "Log file saved in the application path and named as ScriptLogFile.txt."
  '
  'lblTimeBetweenCommands
  '
  Me.lblTimeBetweenCommands.BackColor = System.Drawing.SystemColors.Control
  Me.lblTimeBetweenCommands.Cursor = System.Windows.Forms.Cursors.Default
  Me.lblTimeBetweenCommands.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.lblTimeBetweenCommands.ForeColor = System.Drawing.SystemColors.ControlText
  Me.lblTimeBetweenCommands.Location = New System.Drawing.Point(88, 224)
  Me.lblTimeBetweenCommands.Name = "lblTimeBetweenCommands"
  Me.lblTimeBetweenCommands.RightToLeft = System.Windows.Forms.RightToLeft.No
  Me.lblTimeBetweenCommands.Size = New System.Drawing.Size(137, 32)
  Me.lblTimeBetweenCommands.TabIndex = 12
  Me.lblTimeBetweenCommands.Text = "Time Between Commands (milliseconds)"
  '
  'lblCurrentLoopCount
  '
  Me.lblCurrentLoopCount.BackColor = System.Drawing.SystemColors.Control
  Me.lblCurrentLoopCount.Cursor = System.Windows.Forms.Cursors.Default
  Me.lblCurrentLoopCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.lblCurrentLoopCount.ForeColor = System.Drawing.SystemColors.ControlText
  Me.lblCurrentLoopCount.Location = New System.Drawing.Point(8, 264)
  Me.lblCurrentLoopCount.Name = "lblCurrentLoopCount"
  Me.lblCurrentLoopCount.RightToLeft = System.Windows.Forms.RightToLeft.No
  Me.lblCurrentLoopCount.Size = New System.Drawing.Size(161, 17)
  Me.lblCurrentLoopCount.TabIndex = 11
  Me.lblCurrentLoopCount.Text = "Current Loop Count:"
  Me.lblCurrentLoopCount.Visible = False
  '
  'Line1
  '
  Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
  Me.Line1.Location = New System.Drawing.Point(8, 256)
  Me.Line1.Name = "Line1"
  Me.Line1.Size = New System.Drawing.Size(216, 1)
  Me.Line1.TabIndex = 20
  '
  'lblLoopCount
  '
  Me.lblLoopCount.BackColor = System.Drawing.SystemColors.Control
  Me.lblLoopCount.Cursor = System.Windows.Forms.Cursors.Default
  Me.lblLoopCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.lblLoopCount.ForeColor = System.Drawing.SystemColors.ControlText
  Me.lblLoopCount.Location = New System.Drawing.Point(138, 200)
  Me.lblLoopCount.Name = "lblLoopCount"
  Me.lblLoopCount.RightToLeft = System.Windows.Forms.RightToLeft.No
  Me.lblLoopCount.Size = New System.Drawing.Size(89, 17)
  Me.lblLoopCount.TabIndex = 10
  Me.lblLoopCount.Text = "Number of Loops"
  '
  'lblTestScriptOptions
  '
  Me.lblTestScriptOptions.BackColor = System.Drawing.SystemColors.Control
  Me.lblTestScriptOptions.Cursor = System.Windows.Forms.Cursors.Default
  Me.lblTestScriptOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.lblTestScriptOptions.ForeColor = System.Drawing.SystemColors.ControlText
  Me.lblTestScriptOptions.Location = New System.Drawing.Point(40, 64)
  Me.lblTestScriptOptions.Name = "lblTestScriptOptions"
  Me.lblTestScriptOptions.RightToLeft = System.Windows.Forms.RightToLeft.No
  Me.lblTestScriptOptions.Size = New System.Drawing.Size(57, 17)
  Me.lblTestScriptOptions.TabIndex = 9
  Me.lblTestScriptOptions.Text = "Options:"
  Me.lblTestScriptOptions.TextAlign = System.Drawing.ContentAlignment.TopCenter
  '
  'FormTestCommandScript
  '
  Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
  Me.BackColor = System.Drawing.SystemColors.Control
  Me.ClientSize = New System.Drawing.Size(268, 364)
  Me.Controls.Add(Me.Frame1)
  Me.Controls.Add(Me.frmTestScript)
  Me.Cursor = System.Windows.Forms.Cursors.Default
  Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
  Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
  Me.Location = New System.Drawing.Point(3, 22)
  Me.MaximizeBox = False
  Me.Name = "FormTestCommandScript"
  Me.RightToLeft = System.Windows.Forms.RightToLeft.No
  Me.ShowInTaskbar = False
  Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
  Me.Text = "Run Custom Test Command Script"
  Me.Frame1.ResumeLayout(False)
  Me.frmTestScript.ResumeLayout(False)
  Me.frmTestScript.PerformLayout()
  CType(Me.UpDownLoopCount, System.ComponentModel.ISupportInitialize).EndInit()
  Me.ResumeLayout(False)

  End Sub 
End Class
