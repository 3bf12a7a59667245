<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class FormFactoryInfo
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		AddHandler cmdFactoryInfo.Click, AddressOf cmdFactoryInfo_Click
		AddHandler cmdDefFileInfo.Click, AddressOf cmdDefFileInfo_Click
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents checkATMode As System.Windows.Forms.CheckBox
	Public WithEvents txtFactoryInfo As System.Windows.Forms.TextBox
	Public WithEvents cmdFactoryInfo As System.Windows.Forms.Button
    Friend WithEvents txtFactoryData As System.Windows.Forms.TextBox
    Friend WithEvents optFromPhone As System.Windows.Forms.RadioButton
   Friend WithEvents optFromUser As System.Windows.Forms.RadioButton
    Public WithEvents Line1 As System.Windows.Forms.Label
    Friend WithEvents lblFactoryTrackingInfo As System.Windows.Forms.Label
    Friend WithEvents lblCDMA1XDefaultFileInfo As System.Windows.Forms.Label
    Friend WithEvents txtDefFileData As System.Windows.Forms.TextBox
    Public WithEvents txtDefFileInfo As System.Windows.Forms.TextBox
    Public WithEvents checkATModeDefFileInfo As System.Windows.Forms.CheckBox
    Public WithEvents cmdDefFileInfo As System.Windows.Forms.Button
    Friend WithEvents optFromUserDefFile As System.Windows.Forms.RadioButton
   Friend WithEvents optFromPhoneDefFile As System.Windows.Forms.RadioButton
    Friend WithEvents pnlDefFileSource As System.Windows.Forms.Panel
   'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
   <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.checkATMode = New System.Windows.Forms.CheckBox
        Me.txtFactoryInfo = New System.Windows.Forms.TextBox
        Me.cmdFactoryInfo = New System.Windows.Forms.Button
        Me.txtFactoryData = New System.Windows.Forms.TextBox
        Me.optFromPhone = New System.Windows.Forms.RadioButton
        Me.optFromUser = New System.Windows.Forms.RadioButton
        Me.Line1 = New System.Windows.Forms.Label
        Me.lblFactoryTrackingInfo = New System.Windows.Forms.Label
        Me.lblCDMA1XDefaultFileInfo = New System.Windows.Forms.Label
        Me.txtDefFileData = New System.Windows.Forms.TextBox
        Me.txtDefFileInfo = New System.Windows.Forms.TextBox
        Me.checkATModeDefFileInfo = New System.Windows.Forms.CheckBox
        Me.cmdDefFileInfo = New System.Windows.Forms.Button
        Me.optFromUserDefFile = New System.Windows.Forms.RadioButton
        Me.optFromPhoneDefFile = New System.Windows.Forms.RadioButton
        Me.pnlDefFileSource = New System.Windows.Forms.Panel
        Me.SuspendLayout()
        '
        'checkATMode
        '
        Me.checkATMode.BackColor = System.Drawing.SystemColors.Control
        Me.checkATMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.checkATMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkATMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.checkATMode.Location = New System.Drawing.Point(64, 40)
        Me.checkATMode.Name = "checkATMode"
        Me.checkATMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.checkATMode.Size = New System.Drawing.Size(240, 13)
        Me.checkATMode.TabIndex = 46
        Me.checkATMode.Text = "Check if AT+MODE=1 is required first"
        '
        'txtFactoryInfo
        '
        Me.txtFactoryInfo.AcceptsReturn = True
        Me.txtFactoryInfo.AutoSize = False
        Me.txtFactoryInfo.BackColor = System.Drawing.SystemColors.Window
        Me.txtFactoryInfo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFactoryInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFactoryInfo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFactoryInfo.Location = New System.Drawing.Point(72, 88)
        Me.txtFactoryInfo.MaxLength = 0
        Me.txtFactoryInfo.Multiline = True
        Me.txtFactoryInfo.Name = "txtFactoryInfo"
        Me.txtFactoryInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFactoryInfo.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtFactoryInfo.Size = New System.Drawing.Size(265, 37)
        Me.txtFactoryInfo.TabIndex = 1
        Me.txtFactoryInfo.Text = ""
        Me.txtFactoryInfo.WordWrap = False
        '
        'cmdFactoryInfo
        '
        Me.cmdFactoryInfo.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFactoryInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFactoryInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFactoryInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFactoryInfo.Location = New System.Drawing.Point(8, 96)
        Me.cmdFactoryInfo.Name = "cmdFactoryInfo"
        Me.cmdFactoryInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFactoryInfo.Size = New System.Drawing.Size(57, 19)
        Me.cmdFactoryInfo.TabIndex = 0
        Me.cmdFactoryInfo.Text = "Execute"
        '
        'txtFactoryData
        '
        Me.txtFactoryData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFactoryData.Location = New System.Drawing.Point(8, 136)
        Me.txtFactoryData.Multiline = True
        Me.txtFactoryData.Name = "txtFactoryData"
        Me.txtFactoryData.ReadOnly = True
        Me.txtFactoryData.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtFactoryData.Size = New System.Drawing.Size(336, 336)
        Me.txtFactoryData.TabIndex = 47
        Me.txtFactoryData.Text = ""
        Me.txtFactoryData.WordWrap = False
        '
        'optFromPhone
        '
        Me.optFromPhone.Checked = True
        Me.optFromPhone.Location = New System.Drawing.Point(24, 64)
        Me.optFromPhone.Name = "optFromPhone"
        Me.optFromPhone.Size = New System.Drawing.Size(112, 16)
        Me.optFromPhone.TabIndex = 48
        Me.optFromPhone.TabStop = True
        Me.optFromPhone.Text = "From Phone"
        '
        'optFromUser
        '
        Me.optFromUser.Location = New System.Drawing.Point(144, 64)
        Me.optFromUser.Name = "optFromUser"
        Me.optFromUser.Size = New System.Drawing.Size(168, 16)
        Me.optFromUser.TabIndex = 49
        Me.optFromUser.Text = "From User Input"
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(360, 17)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(1, 440)
        Me.Line1.TabIndex = 116
        '
        'lblFactoryTrackingInfo
        '
        Me.lblFactoryTrackingInfo.Location = New System.Drawing.Point(40, 8)
        Me.lblFactoryTrackingInfo.Name = "lblFactoryTrackingInfo"
        Me.lblFactoryTrackingInfo.Size = New System.Drawing.Size(288, 24)
        Me.lblFactoryTrackingInfo.TabIndex = 117
        Me.lblFactoryTrackingInfo.Text = "Factory Tracking Information"
        Me.lblFactoryTrackingInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCDMA1XDefaultFileInfo
        '
        Me.lblCDMA1XDefaultFileInfo.Location = New System.Drawing.Point(424, 8)
        Me.lblCDMA1XDefaultFileInfo.Name = "lblCDMA1XDefaultFileInfo"
        Me.lblCDMA1XDefaultFileInfo.Size = New System.Drawing.Size(288, 24)
        Me.lblCDMA1XDefaultFileInfo.TabIndex = 122
        Me.lblCDMA1XDefaultFileInfo.Text = "CDMA1X Default File Information"
        Me.lblCDMA1XDefaultFileInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDefFileData
        '
        Me.txtDefFileData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDefFileData.Location = New System.Drawing.Point(392, 136)
        Me.txtDefFileData.Multiline = True
        Me.txtDefFileData.Name = "txtDefFileData"
        Me.txtDefFileData.ReadOnly = True
        Me.txtDefFileData.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtDefFileData.Size = New System.Drawing.Size(336, 336)
        Me.txtDefFileData.TabIndex = 121
        Me.txtDefFileData.Text = ""
        Me.txtDefFileData.WordWrap = False
        '
        'txtDefFileInfo
        '
        Me.txtDefFileInfo.AcceptsReturn = True
        Me.txtDefFileInfo.AutoSize = False
        Me.txtDefFileInfo.BackColor = System.Drawing.SystemColors.Window
        Me.txtDefFileInfo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDefFileInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDefFileInfo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDefFileInfo.Location = New System.Drawing.Point(456, 88)
        Me.txtDefFileInfo.MaxLength = 0
        Me.txtDefFileInfo.Multiline = True
        Me.txtDefFileInfo.Name = "txtDefFileInfo"
        Me.txtDefFileInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDefFileInfo.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtDefFileInfo.Size = New System.Drawing.Size(265, 37)
        Me.txtDefFileInfo.TabIndex = 119
        Me.txtDefFileInfo.Text = ""
        Me.txtDefFileInfo.WordWrap = False
        '
        'checkATModeDefFileInfo
        '
        Me.checkATModeDefFileInfo.BackColor = System.Drawing.SystemColors.Control
        Me.checkATModeDefFileInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.checkATModeDefFileInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkATModeDefFileInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.checkATModeDefFileInfo.Location = New System.Drawing.Point(448, 40)
        Me.checkATModeDefFileInfo.Name = "checkATModeDefFileInfo"
        Me.checkATModeDefFileInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.checkATModeDefFileInfo.Size = New System.Drawing.Size(240, 13)
        Me.checkATModeDefFileInfo.TabIndex = 120
        Me.checkATModeDefFileInfo.Text = "Check if AT+MODE=1 is required first"
        '
        'cmdDefFileInfo
        '
        Me.cmdDefFileInfo.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDefFileInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDefFileInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDefFileInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDefFileInfo.Location = New System.Drawing.Point(392, 96)
        Me.cmdDefFileInfo.Name = "cmdDefFileInfo"
        Me.cmdDefFileInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDefFileInfo.Size = New System.Drawing.Size(57, 19)
        Me.cmdDefFileInfo.TabIndex = 118
        Me.cmdDefFileInfo.Text = "Execute"
        '
        'optFromUserDefFile
        '
        Me.optFromUserDefFile.Location = New System.Drawing.Point(120, 0)
        Me.optFromUserDefFile.Name = "optFromUserDefFile"
        Me.optFromUserDefFile.Size = New System.Drawing.Size(168, 16)
        Me.optFromUserDefFile.TabIndex = 124
        Me.optFromUserDefFile.Text = "From User Input"
        '
        'optFromPhoneDefFile
        '
        Me.optFromPhoneDefFile.Checked = True
        Me.optFromPhoneDefFile.Location = New System.Drawing.Point(0, 0)
        Me.optFromPhoneDefFile.Name = "optFromPhoneDefFile"
        Me.optFromPhoneDefFile.Size = New System.Drawing.Size(112, 16)
        Me.optFromPhoneDefFile.TabIndex = 123
        Me.optFromPhoneDefFile.TabStop = True
        Me.optFromPhoneDefFile.Text = "From Phone"
        '
        'pnlDefFileSource
        '
        Me.pnlDefFileSource.Controls.Add(Me.optFromUserDefFile)
        Me.pnlDefFileSource.Controls.Add(Me.optFromPhoneDefFile)
        Me.pnlDefFileSource.Location = New System.Drawing.Point(416, 64)
        Me.pnlDefFileSource.Name = "pnlDefFileSource"
        Me.pnlDefFileSource.Size = New System.Drawing.Size(288, 16)
        Me.pnlDefFileSource.TabIndex = 123
        '
        'FormFactoryInfo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(746, 479)
        Me.Controls.Add(Me.pnlDefFileSource)
        Me.Controls.Add(Me.lblCDMA1XDefaultFileInfo)
        Me.Controls.Add(Me.txtDefFileData)
        Me.Controls.Add(Me.txtDefFileInfo)
        Me.Controls.Add(Me.checkATModeDefFileInfo)
        Me.Controls.Add(Me.cmdDefFileInfo)
        Me.Controls.Add(Me.lblFactoryTrackingInfo)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.optFromUser)
        Me.Controls.Add(Me.optFromPhone)
        Me.Controls.Add(Me.txtFactoryData)
        Me.Controls.Add(Me.txtFactoryInfo)
        Me.Controls.Add(Me.checkATMode)
        Me.Controls.Add(Me.cmdFactoryInfo)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.Name = "FormFactoryInfo"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Factory Information Reading"
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
