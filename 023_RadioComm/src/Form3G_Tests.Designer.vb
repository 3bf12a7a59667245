<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3G_Tests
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
	Public WithEvents cmdDSRStart As System.Windows.Forms.Button
	Public WithEvents cmdDSRStop As System.Windows.Forms.Button
	Public WithEvents txtDSRState As System.Windows.Forms.TextBox
	Public WithEvents lblDSRState As System.Windows.Forms.Label
	Public WithEvents frmDSRPoll As System.Windows.Forms.GroupBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.frmDSRPoll = New System.Windows.Forms.GroupBox
		Me.cmdDSRStart = New System.Windows.Forms.Button
		Me.cmdDSRStop = New System.Windows.Forms.Button
		Me.txtDSRState = New System.Windows.Forms.TextBox
		Me.lblDSRState = New System.Windows.Forms.Label
		frmDSRPoll.SuspendLayout()
		Me.SuspendLayout()
		Me.frmDSRPoll.BackColor = System.Drawing.SystemColors.Control
		Me.frmDSRPoll.Controls.Add(cmdDSRStart)
		Me.frmDSRPoll.Controls.Add(cmdDSRStop)
		Me.frmDSRPoll.Controls.Add(txtDSRState)
		Me.frmDSRPoll.Controls.Add(lblDSRState)
		Me.frmDSRPoll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmDSRPoll.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmDSRPoll.Location = New System.Drawing.Point(8, 8)
		Me.frmDSRPoll.Name = "frmDSRPoll"
		Me.frmDSRPoll.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmDSRPoll.Size = New System.Drawing.Size(113, 65)
		Me.frmDSRPoll.TabIndex = 0
		Me.frmDSRPoll.TabStop = False
		Me.frmDSRPoll.Text = "DSR Poll Check"
		Me.cmdDSRStart.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDSRStart.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdDSRStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdDSRStart.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDSRStart.Location = New System.Drawing.Point(8, 16)
		Me.cmdDSRStart.Name = "cmdDSRStart"
		Me.cmdDSRStart.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDSRStart.Size = New System.Drawing.Size(41, 21)
		Me.cmdDSRStart.TabIndex = 3
		Me.cmdDSRStart.Text = "Start"
		Me.cmdDSRStart.UseVisualStyleBackColor = False
		Me.cmdDSRStop.BackColor = System.Drawing.SystemColors.Control
		Me.cmdDSRStop.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdDSRStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdDSRStop.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdDSRStop.Location = New System.Drawing.Point(64, 16)
		Me.cmdDSRStop.Name = "cmdDSRStop"
		Me.cmdDSRStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdDSRStop.Size = New System.Drawing.Size(41, 21)
		Me.cmdDSRStop.TabIndex = 2
		Me.cmdDSRStop.Text = "Stop"
		Me.cmdDSRStop.UseVisualStyleBackColor = False
		Me.txtDSRState.AcceptsReturn = True
		Me.txtDSRState.BackColor = System.Drawing.SystemColors.Window
		Me.txtDSRState.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDSRState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDSRState.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDSRState.Location = New System.Drawing.Point(72, 40)
		Me.txtDSRState.MaxLength = 0
		Me.txtDSRState.Name = "txtDSRState"
		Me.txtDSRState.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDSRState.Size = New System.Drawing.Size(25, 19)
		Me.txtDSRState.TabIndex = 1
		Me.lblDSRState.BackColor = System.Drawing.SystemColors.Control
		Me.lblDSRState.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDSRState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDSRState.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDSRState.Location = New System.Drawing.Point(5, 44)
		Me.lblDSRState.Name = "lblDSRState"
		Me.lblDSRState.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDSRState.Size = New System.Drawing.Size(62, 17)
		Me.lblDSRState.TabIndex = 4
		Me.lblDSRState.Text = "DSR State:"
		Me.lblDSRState.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(913, 530)
		Me.Controls.Add(frmDSRPoll)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Location = New System.Drawing.Point(0, 173)
		Me.Name = "Form3G_Tests"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		frmDSRPoll.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
