Partial Friend Class FormCamera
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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.chkDeletePicture = New System.Windows.Forms.CheckBox
        Me.SaveToFile = New System.Windows.Forms.Button
        Me.CameraPicture = New System.Windows.Forms.PictureBox
        Me.cmdCameraTakePicture = New System.Windows.Forms.Button
        Me.lblNote2 = New System.Windows.Forms.Label
        Me.lblCamera = New System.Windows.Forms.Label
        Me.chkFSACDump = New System.Windows.Forms.CheckBox
        Me.txtPathFile = New System.Windows.Forms.TextBox
        Me.lblPathFile = New System.Windows.Forms.Label
        Me.cmdDownloadOnly = New System.Windows.Forms.Button
        Me.lblViewfinderTime = New System.Windows.Forms.Label
        Me.txtViewfinderTime = New System.Windows.Forms.TextBox
        Me.lblStoreTime = New System.Windows.Forms.Label
        Me.txtStoreTime = New System.Windows.Forms.TextBox
        Me.chkDisableResults = New System.Windows.Forms.CheckBox
        Me.lblStatus = New System.Windows.Forms.Label
        Me.comboCameraResolution = New System.Windows.Forms.ComboBox
        Me.chkUseDefaultLocation = New System.Windows.Forms.CheckBox
        Me.lblCameraResolution = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.checkAP = New System.Windows.Forms.CheckBox
        Me.checkBP = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'chkDeletePicture
        '
        Me.chkDeletePicture.BackColor = System.Drawing.SystemColors.Control
        Me.chkDeletePicture.Checked = True
        Me.chkDeletePicture.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDeletePicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDeletePicture.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDeletePicture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDeletePicture.Location = New System.Drawing.Point(16, 120)
        Me.chkDeletePicture.Name = "chkDeletePicture"
        Me.chkDeletePicture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDeletePicture.Size = New System.Drawing.Size(200, 17)
        Me.chkDeletePicture.TabIndex = 10
        Me.chkDeletePicture.Text = "Delete picture in phone when done."
        '
        'SaveToFile
        '
        Me.SaveToFile.BackColor = System.Drawing.SystemColors.Control
        Me.SaveToFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.SaveToFile.Enabled = False
        Me.SaveToFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveToFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SaveToFile.Location = New System.Drawing.Point(112, 464)
        Me.SaveToFile.Name = "SaveToFile"
        Me.SaveToFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SaveToFile.Size = New System.Drawing.Size(97, 25)
        Me.SaveToFile.TabIndex = 2
        Me.SaveToFile.Text = "Save To File"
        '
        'CameraPicture
        '
        Me.CameraPicture.BackColor = System.Drawing.SystemColors.Control
        Me.CameraPicture.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CameraPicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.CameraPicture.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CameraPicture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CameraPicture.Location = New System.Drawing.Point(288, 64)
        Me.CameraPicture.Name = "CameraPicture"
        Me.CameraPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CameraPicture.Size = New System.Drawing.Size(592, 496)
        Me.CameraPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.CameraPicture.TabIndex = 1
        Me.CameraPicture.TabStop = False
        '
        'cmdCameraTakePicture
        '
        Me.cmdCameraTakePicture.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCameraTakePicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCameraTakePicture.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCameraTakePicture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCameraTakePicture.Location = New System.Drawing.Point(24, 464)
        Me.cmdCameraTakePicture.Name = "cmdCameraTakePicture"
        Me.cmdCameraTakePicture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCameraTakePicture.Size = New System.Drawing.Size(89, 25)
        Me.cmdCameraTakePicture.TabIndex = 0
        Me.cmdCameraTakePicture.Text = "Take Picture"
        '
        'lblNote2
        '
        Me.lblNote2.BackColor = System.Drawing.SystemColors.Control
        Me.lblNote2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNote2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNote2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNote2.Location = New System.Drawing.Point(8, 8)
        Me.lblNote2.Name = "lblNote2"
        Me.lblNote2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNote2.Size = New System.Drawing.Size(848, 16)
        Me.lblNote2.TabIndex = 5
        Me.lblNote2.Text = "Note:  This process is meant to provide a simple method to quick test the camera" & _
            " for functionality.  This is NOT meant to be used for any kind of quality testin" & _
            "g in any way."
        '
        'lblCamera
        '
        Me.lblCamera.BackColor = System.Drawing.SystemColors.Control
        Me.lblCamera.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCamera.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCamera.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCamera.Location = New System.Drawing.Point(8, 568)
        Me.lblCamera.Name = "lblCamera"
        Me.lblCamera.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCamera.Size = New System.Drawing.Size(872, 56)
        Me.lblCamera.TabIndex = 4
        Me.lblCamera.Text = "This procedure uses the common TST_CAMERA test command along with FSAC to start t" & _
            "he viewfinder, snap a picture and then download and display the picture that was" & _
            " just taken.  For this to work, the phone must support the TST_CAMERA command as" & _
            " well as FSAC.  This procedure automatically saves the downloaded picture as Tem" & _
            "p.jpg in the application directory, but the Save To File button above allows you" & _
            " to save to any location with any file name you may desire."
        '
        'chkFSACDump
        '
        Me.chkFSACDump.BackColor = System.Drawing.SystemColors.Control
        Me.chkFSACDump.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkFSACDump.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFSACDump.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkFSACDump.Location = New System.Drawing.Point(16, 136)
        Me.chkFSACDump.Name = "chkFSACDump"
        Me.chkFSACDump.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkFSACDump.Size = New System.Drawing.Size(112, 17)
        Me.chkFSACDump.TabIndex = 11
        Me.chkFSACDump.Text = "FSAC Dump File"
        '
        'txtPathFile
        '
        Me.txtPathFile.Location = New System.Drawing.Point(112, 192)
        Me.txtPathFile.Name = "txtPathFile"
        Me.txtPathFile.Size = New System.Drawing.Size(136, 20)
        Me.txtPathFile.TabIndex = 12
        Me.txtPathFile.Text = "/a/temp.jpg"
        '
        'lblPathFile
        '
        Me.lblPathFile.Location = New System.Drawing.Point(8, 192)
        Me.lblPathFile.Name = "lblPathFile"
        Me.lblPathFile.Size = New System.Drawing.Size(104, 16)
        Me.lblPathFile.TabIndex = 13
        Me.lblPathFile.Text = "Path and Filename:"
        '
        'cmdDownloadOnly
        '
        Me.cmdDownloadOnly.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDownloadOnly.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDownloadOnly.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDownloadOnly.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDownloadOnly.Location = New System.Drawing.Point(24, 496)
        Me.cmdDownloadOnly.Name = "cmdDownloadOnly"
        Me.cmdDownloadOnly.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDownloadOnly.Size = New System.Drawing.Size(184, 25)
        Me.cmdDownloadOnly.TabIndex = 14
        Me.cmdDownloadOnly.Text = "Download and display file only"
        '
        'lblViewfinderTime
        '
        Me.lblViewfinderTime.Location = New System.Drawing.Point(16, 272)
        Me.lblViewfinderTime.Name = "lblViewfinderTime"
        Me.lblViewfinderTime.Size = New System.Drawing.Size(120, 16)
        Me.lblViewfinderTime.TabIndex = 16
        Me.lblViewfinderTime.Text = "Time to start viewfinder:"
        '
        'txtViewfinderTime
        '
        Me.txtViewfinderTime.Location = New System.Drawing.Point(64, 288)
        Me.txtViewfinderTime.Name = "txtViewfinderTime"
        Me.txtViewfinderTime.Size = New System.Drawing.Size(32, 20)
        Me.txtViewfinderTime.TabIndex = 15
        Me.txtViewfinderTime.Text = "1"
        Me.txtViewfinderTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblStoreTime
        '
        Me.lblStoreTime.Location = New System.Drawing.Point(16, 320)
        Me.lblStoreTime.Name = "lblStoreTime"
        Me.lblStoreTime.Size = New System.Drawing.Size(232, 16)
        Me.lblStoreTime.TabIndex = 18
        Me.lblStoreTime.Text = "Time to allow picture to store before download:"
        '
        'txtStoreTime
        '
        Me.txtStoreTime.Location = New System.Drawing.Point(64, 336)
        Me.txtStoreTime.Name = "txtStoreTime"
        Me.txtStoreTime.Size = New System.Drawing.Size(32, 20)
        Me.txtStoreTime.TabIndex = 17
        Me.txtStoreTime.Text = "1"
        Me.txtStoreTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkDisableResults
        '
        Me.chkDisableResults.BackColor = System.Drawing.SystemColors.Control
        Me.chkDisableResults.Checked = True
        Me.chkDisableResults.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDisableResults.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableResults.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDisableResults.Location = New System.Drawing.Point(16, 152)
        Me.chkDisableResults.Name = "chkDisableResults"
        Me.chkDisableResults.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableResults.Size = New System.Drawing.Size(203, 18)
        Me.chkDisableResults.TabIndex = 19
        Me.chkDisableResults.Text = "Disable Individual Command Display"
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(352, 40)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(368, 16)
        Me.lblStatus.TabIndex = 20
        Me.lblStatus.Text = "Controlled in Code"
        Me.lblStatus.Visible = False
        '
        'comboCameraResolution
        '
        Me.comboCameraResolution.Items.AddRange(New Object() {"00 - VGA", "01 - QVGA", "02 - SQVGA", "03 - QQVGA", "04 - QQQVGA", "05 - CIF", "06 - QCIF", "07 - SQCIF", "08 - 1280x960 or 4VGA", "09 - 1280x1024 or SXGA"})
        Me.comboCameraResolution.Location = New System.Drawing.Point(16, 48)
        Me.comboCameraResolution.Name = "comboCameraResolution"
        Me.comboCameraResolution.Size = New System.Drawing.Size(184, 21)
        Me.comboCameraResolution.TabIndex = 22
        Me.comboCameraResolution.Text = "Select Resolution to use"
        '
        'chkUseDefaultLocation
        '
        Me.chkUseDefaultLocation.BackColor = System.Drawing.SystemColors.Control
        Me.chkUseDefaultLocation.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkUseDefaultLocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUseDefaultLocation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkUseDefaultLocation.Location = New System.Drawing.Point(8, 216)
        Me.chkUseDefaultLocation.Name = "chkUseDefaultLocation"
        Me.chkUseDefaultLocation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkUseDefaultLocation.Size = New System.Drawing.Size(248, 32)
        Me.chkUseDefaultLocation.TabIndex = 23
        Me.chkUseDefaultLocation.Text = "Use ""Default"" location.  (Only supported on certain products.)"
        '
        'lblCameraResolution
        '
        Me.lblCameraResolution.Location = New System.Drawing.Point(16, 32)
        Me.lblCameraResolution.Name = "lblCameraResolution"
        Me.lblCameraResolution.Size = New System.Drawing.Size(104, 16)
        Me.lblCameraResolution.TabIndex = 80
        Me.lblCameraResolution.Text = "Resolution to use:"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(16, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 1)
        Me.Label2.TabIndex = 113
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(16, 108)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 1)
        Me.Label1.TabIndex = 114
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(16, 176)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 1)
        Me.Label3.TabIndex = 115
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(16, 256)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 1)
        Me.Label4.TabIndex = 116
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.WindowText
        Me.Label5.Location = New System.Drawing.Point(16, 368)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(200, 1)
        Me.Label5.TabIndex = 117
        '
        'checkAP
        '
        Me.checkAP.Location = New System.Drawing.Point(112, 88)
        Me.checkAP.Name = "checkAP"
        Me.checkAP.Size = New System.Drawing.Size(40, 16)
        Me.checkAP.TabIndex = 123
        Me.checkAP.Text = "AP"
        '
        'checkBP
        '
        Me.checkBP.Checked = True
        Me.checkBP.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkBP.Location = New System.Drawing.Point(40, 88)
        Me.checkBP.Name = "checkBP"
        Me.checkBP.Size = New System.Drawing.Size(40, 16)
        Me.checkBP.TabIndex = 122
        Me.checkBP.Text = "BP"
        '
        'FormCamera
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(888, 629)
        Me.Controls.Add(Me.checkAP)
        Me.Controls.Add(Me.checkBP)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblCameraResolution)
        Me.Controls.Add(Me.chkUseDefaultLocation)
        Me.Controls.Add(Me.comboCameraResolution)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.chkDisableResults)
        Me.Controls.Add(Me.lblStoreTime)
        Me.Controls.Add(Me.txtStoreTime)
        Me.Controls.Add(Me.lblViewfinderTime)
        Me.Controls.Add(Me.txtViewfinderTime)
        Me.Controls.Add(Me.cmdDownloadOnly)
        Me.Controls.Add(Me.lblPathFile)
        Me.Controls.Add(Me.txtPathFile)
        Me.Controls.Add(Me.chkFSACDump)
        Me.Controls.Add(Me.chkDeletePicture)
        Me.Controls.Add(Me.SaveToFile)
        Me.Controls.Add(Me.CameraPicture)
        Me.Controls.Add(Me.cmdCameraTakePicture)
        Me.Controls.Add(Me.lblNote2)
        Me.Controls.Add(Me.lblCamera)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(4, 23)
        Me.MaximizeBox = False
        Me.Name = "FormCamera"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Camera"
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents chkDeletePicture As System.Windows.Forms.CheckBox
    Public WithEvents SaveToFile As System.Windows.Forms.Button
    Public WithEvents CameraPicture As System.Windows.Forms.PictureBox
    Public WithEvents cmdCameraTakePicture As System.Windows.Forms.Button
	Public WithEvents lblNote2 As System.Windows.Forms.Label
	Public WithEvents lblCamera As System.Windows.Forms.Label
    Public WithEvents chkFSACDump As System.Windows.Forms.CheckBox
    Friend WithEvents txtPathFile As System.Windows.Forms.TextBox
    Friend WithEvents lblPathFile As System.Windows.Forms.Label
    Public WithEvents cmdDownloadOnly As System.Windows.Forms.Button
    Friend WithEvents lblViewfinderTime As System.Windows.Forms.Label
    Friend WithEvents txtViewfinderTime As System.Windows.Forms.TextBox
    Friend WithEvents lblStoreTime As System.Windows.Forms.Label
    Friend WithEvents txtStoreTime As System.Windows.Forms.TextBox
    Public WithEvents chkDisableResults As System.Windows.Forms.CheckBox
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents comboCameraResolution As System.Windows.Forms.ComboBox
    Public WithEvents chkUseDefaultLocation As System.Windows.Forms.CheckBox
    Friend WithEvents lblCameraResolution As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents checkAP As System.Windows.Forms.CheckBox
    Friend WithEvents checkBP As System.Windows.Forms.CheckBox
End Class
