<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class FormFlex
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

    Public WithEvents cmdSavetoFile As System.Windows.Forms.Button
    Public WithEvents chkLogFailures As System.Windows.Forms.CheckBox
    Public WithEvents chkIgnoreAllFailures As System.Windows.Forms.CheckBox
    Public WithEvents cmdBrowseFLEX As System.Windows.Forms.Button
    Public WithEvents cmdFLEX As System.Windows.Forms.Button
    Public WithEvents txtFlex As System.Windows.Forms.TextBox
    Public WithEvents lblFailedInfo As System.Windows.Forms.Label
    Public WithEvents lblFLEX As System.Windows.Forms.Label
    Public WithEvents lblFlexFile As System.Windows.Forms.Label
    Friend WithEvents prgFLEX As System.Windows.Forms.ProgressBar
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents txtFails As System.Windows.Forms.RichTextBox
    Public WithEvents chkDisableResults As System.Windows.Forms.CheckBox
    Friend WithEvents cmdConverttcstohs As System.Windows.Forms.Button
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.cmdSavetoFile = New System.Windows.Forms.Button
        Me.chkLogFailures = New System.Windows.Forms.CheckBox
        Me.chkIgnoreAllFailures = New System.Windows.Forms.CheckBox
        Me.cmdBrowseFLEX = New System.Windows.Forms.Button
        Me.cmdFLEX = New System.Windows.Forms.Button
        Me.txtFlex = New System.Windows.Forms.TextBox
        Me.lblFailedInfo = New System.Windows.Forms.Label
        Me.lblFLEX = New System.Windows.Forms.Label
        Me.lblFlexFile = New System.Windows.Forms.Label
        Me.prgFLEX = New System.Windows.Forms.ProgressBar
        Me.lblCount = New System.Windows.Forms.Label
        Me.txtFails = New System.Windows.Forms.RichTextBox
        Me.chkDisableResults = New System.Windows.Forms.CheckBox
        Me.cmdConverttcstohs = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'cmdSavetoFile
        '
        Me.cmdSavetoFile.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSavetoFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSavetoFile.Enabled = False
        Me.cmdSavetoFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSavetoFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSavetoFile.Location = New System.Drawing.Point(216, 152)
        Me.cmdSavetoFile.Name = "cmdSavetoFile"
        Me.cmdSavetoFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSavetoFile.Size = New System.Drawing.Size(81, 17)
        Me.cmdSavetoFile.TabIndex = 10
        Me.cmdSavetoFile.Text = "Save to File"
        '
        'chkLogFailures
        '
        Me.chkLogFailures.BackColor = System.Drawing.SystemColors.Control
        Me.chkLogFailures.Checked = True
        Me.chkLogFailures.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLogFailures.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkLogFailures.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLogFailures.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkLogFailures.Location = New System.Drawing.Point(16, 128)
        Me.chkLogFailures.Name = "chkLogFailures"
        Me.chkLogFailures.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkLogFailures.Size = New System.Drawing.Size(104, 17)
        Me.chkLogFailures.TabIndex = 7
        Me.chkLogFailures.Text = "Log Failed Items"
        '
        'chkIgnoreAllFailures
        '
        Me.chkIgnoreAllFailures.BackColor = System.Drawing.SystemColors.Control
        Me.chkIgnoreAllFailures.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkIgnoreAllFailures.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkIgnoreAllFailures.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkIgnoreAllFailures.Location = New System.Drawing.Point(16, 104)
        Me.chkIgnoreAllFailures.Name = "chkIgnoreAllFailures"
        Me.chkIgnoreAllFailures.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkIgnoreAllFailures.Size = New System.Drawing.Size(120, 17)
        Me.chkIgnoreAllFailures.TabIndex = 6
        Me.chkIgnoreAllFailures.Text = "Ignore ALL failures"
        '
        'cmdBrowseFLEX
        '
        Me.cmdBrowseFLEX.BackColor = System.Drawing.SystemColors.Control
        Me.cmdBrowseFLEX.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBrowseFLEX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBrowseFLEX.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBrowseFLEX.Location = New System.Drawing.Point(240, 8)
        Me.cmdBrowseFLEX.Name = "cmdBrowseFLEX"
        Me.cmdBrowseFLEX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBrowseFLEX.Size = New System.Drawing.Size(49, 21)
        Me.cmdBrowseFLEX.TabIndex = 4
        Me.cmdBrowseFLEX.Text = "Browse"
        '
        'cmdFLEX
        '
        Me.cmdFLEX.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFLEX.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFLEX.Enabled = False
        Me.cmdFLEX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFLEX.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFLEX.Location = New System.Drawing.Point(240, 32)
        Me.cmdFLEX.Name = "cmdFLEX"
        Me.cmdFLEX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFLEX.Size = New System.Drawing.Size(49, 21)
        Me.cmdFLEX.TabIndex = 3
        Me.cmdFLEX.Text = "FLEX"
        '
        'txtFlex
        '
        Me.txtFlex.AcceptsReturn = True
        Me.txtFlex.AutoSize = False
        Me.txtFlex.BackColor = System.Drawing.SystemColors.Window
        Me.txtFlex.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFlex.Enabled = False
        Me.txtFlex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFlex.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFlex.Location = New System.Drawing.Point(72, 8)
        Me.txtFlex.MaxLength = 0
        Me.txtFlex.Name = "txtFlex"
        Me.txtFlex.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFlex.Size = New System.Drawing.Size(153, 21)
        Me.txtFlex.TabIndex = 0
        Me.txtFlex.Text = "<No FLEX Selected>"
        '
        'lblFailedInfo
        '
        Me.lblFailedInfo.BackColor = System.Drawing.SystemColors.Control
        Me.lblFailedInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFailedInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFailedInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFailedInfo.Location = New System.Drawing.Point(16, 160)
        Me.lblFailedInfo.Name = "lblFailedInfo"
        Me.lblFailedInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFailedInfo.Size = New System.Drawing.Size(145, 17)
        Me.lblFailedInfo.TabIndex = 9
        Me.lblFailedInfo.Text = "Failure List:"
        '
        'lblFLEX
        '
        Me.lblFLEX.BackColor = System.Drawing.SystemColors.Control
        Me.lblFLEX.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFLEX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFLEX.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFLEX.Location = New System.Drawing.Point(16, 56)
        Me.lblFLEX.Name = "lblFLEX"
        Me.lblFLEX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFLEX.Size = New System.Drawing.Size(209, 17)
        Me.lblFLEX.TabIndex = 5
        Me.lblFLEX.Text = "Flexing in progress...  DO NOT TOUCH!"
        Me.lblFLEX.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblFLEX.Visible = False
        '
        'lblFlexFile
        '
        Me.lblFlexFile.BackColor = System.Drawing.SystemColors.Control
        Me.lblFlexFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFlexFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFlexFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlexFile.Location = New System.Drawing.Point(16, 8)
        Me.lblFlexFile.Name = "lblFlexFile"
        Me.lblFlexFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFlexFile.Size = New System.Drawing.Size(49, 17)
        Me.lblFlexFile.TabIndex = 1
        Me.lblFlexFile.Text = "Flex File:"
        '
        'prgFLEX
        '
        Me.prgFLEX.Location = New System.Drawing.Point(72, 32)
        Me.prgFLEX.Name = "prgFLEX"
        Me.prgFLEX.Size = New System.Drawing.Size(153, 17)
        Me.prgFLEX.TabIndex = 11
        '
        'lblCount
        '
        Me.lblCount.Location = New System.Drawing.Point(24, 80)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(264, 16)
        Me.lblCount.TabIndex = 12
        Me.lblCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFails
        '
        Me.txtFails.Location = New System.Drawing.Point(16, 176)
        Me.txtFails.Name = "txtFails"
        Me.txtFails.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.txtFails.Size = New System.Drawing.Size(281, 161)
        Me.txtFails.TabIndex = 13
        Me.txtFails.Text = ""
        '
        'chkDisableResults
        '
        Me.chkDisableResults.BackColor = System.Drawing.SystemColors.Control
        Me.chkDisableResults.Checked = True
        Me.chkDisableResults.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDisableResults.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableResults.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDisableResults.Location = New System.Drawing.Point(136, 96)
        Me.chkDisableResults.Name = "chkDisableResults"
        Me.chkDisableResults.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableResults.Size = New System.Drawing.Size(152, 32)
        Me.chkDisableResults.TabIndex = 14
        Me.chkDisableResults.Text = "Disable Individual Command Display"
        '
        'cmdConverttcstohs
        '
        Me.cmdConverttcstohs.Location = New System.Drawing.Point(96, 360)
        Me.cmdConverttcstohs.Name = "cmdConverttcstohs"
        Me.cmdConverttcstohs.Size = New System.Drawing.Size(112, 32)
        Me.cmdConverttcstohs.TabIndex = 15
        Me.cmdConverttcstohs.Text = "Convert .tcs to .hs"
        '
        'FormFlex
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(306, 399)
        Me.Controls.Add(Me.cmdConverttcstohs)
        Me.Controls.Add(Me.chkDisableResults)
        Me.Controls.Add(Me.txtFails)
        Me.Controls.Add(Me.lblCount)
        Me.Controls.Add(Me.prgFLEX)
        Me.Controls.Add(Me.cmdSavetoFile)
        Me.Controls.Add(Me.txtFlex)
        Me.Controls.Add(Me.chkLogFailures)
        Me.Controls.Add(Me.chkIgnoreAllFailures)
        Me.Controls.Add(Me.cmdBrowseFLEX)
        Me.Controls.Add(Me.cmdFLEX)
        Me.Controls.Add(Me.lblFailedInfo)
        Me.Controls.Add(Me.lblFLEX)
        Me.Controls.Add(Me.lblFlexFile)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.Name = "FormFlex"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Flex"
        Me.ResumeLayout(False)

    End Sub
End Class
