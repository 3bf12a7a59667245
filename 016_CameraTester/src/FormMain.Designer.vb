Partial Class FormMain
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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.lblRadioConnection = New System.Windows.Forms.Label
        Me.PictureBoxRadioConnection = New System.Windows.Forms.PictureBox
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
        Me.txtStatus = New System.Windows.Forms.RichTextBox
        Me.checkInternal = New System.Windows.Forms.CheckBox
        Me.checkExternal = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.checkAP = New System.Windows.Forms.CheckBox
        Me.checkBP = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblCameraResolution = New System.Windows.Forms.Label
        Me.chkUseDefaultLocation = New System.Windows.Forms.CheckBox
        Me.comboCameraResolution = New System.Windows.Forms.ComboBox
        Me.lblStatus = New System.Windows.Forms.Label
        Me.chkDisableResults = New System.Windows.Forms.CheckBox
        Me.lblStoreTime = New System.Windows.Forms.Label
        Me.txtStoreTime = New System.Windows.Forms.TextBox
        Me.lblViewfinderTime = New System.Windows.Forms.Label
        Me.txtViewfinderTime = New System.Windows.Forms.TextBox
        Me.cmdDownloadOnly = New System.Windows.Forms.Button
        Me.lblPathFile = New System.Windows.Forms.Label
        Me.txtPathFile = New System.Windows.Forms.TextBox
        Me.chkFSACDump = New System.Windows.Forms.CheckBox
        Me.chkDeletePicture = New System.Windows.Forms.CheckBox
        Me.SaveToFile = New System.Windows.Forms.Button
        Me.CameraPicture = New System.Windows.Forms.PictureBox
        Me.cmdCameraTakePicture = New System.Windows.Forms.Button
        Me.lblNote2 = New System.Windows.Forms.Label
        Me.lblCamera = New System.Windows.Forms.Label
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.CheckBoxSuspend = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.CheckBox3GSM = New System.Windows.Forms.CheckBox
        Me.CheckBoxAllOthers = New System.Windows.Forms.CheckBox
        CType(Me.PictureBoxRadioConnection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CameraPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblRadioConnection
        '
        Me.lblRadioConnection.Location = New System.Drawing.Point(48, 616)
        Me.lblRadioConnection.Name = "lblRadioConnection"
        Me.lblRadioConnection.Size = New System.Drawing.Size(64, 32)
        Me.lblRadioConnection.TabIndex = 56
        Me.lblRadioConnection.Text = "Radio Detection"
        '
        'PictureBoxRadioConnection
        '
        Me.PictureBoxRadioConnection.Location = New System.Drawing.Point(24, 616)
        Me.PictureBoxRadioConnection.Name = "PictureBoxRadioConnection"
        Me.PictureBoxRadioConnection.Size = New System.Drawing.Size(20, 20)
        Me.PictureBoxRadioConnection.TabIndex = 55
        Me.PictureBoxRadioConnection.TabStop = False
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
        'txtStatus
        '
        Me.txtStatus.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatus.Location = New System.Drawing.Point(112, 608)
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Size = New System.Drawing.Size(232, 72)
        Me.txtStatus.TabIndex = 61
        Me.txtStatus.Text = ""
        '
        'checkInternal
        '
        Me.checkInternal.Location = New System.Drawing.Point(112, 74)
        Me.checkInternal.Name = "checkInternal"
        Me.checkInternal.Size = New System.Drawing.Size(80, 16)
        Me.checkInternal.TabIndex = 155
        Me.checkInternal.Text = "Internal"
        '
        'checkExternal
        '
        Me.checkExternal.Checked = True
        Me.checkExternal.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkExternal.Location = New System.Drawing.Point(32, 74)
        Me.checkExternal.Name = "checkExternal"
        Me.checkExternal.Size = New System.Drawing.Size(66, 16)
        Me.checkExternal.TabIndex = 154
        Me.checkExternal.Text = "External"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.WindowText
        Me.Label6.Location = New System.Drawing.Point(8, 70)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(200, 1)
        Me.Label6.TabIndex = 153
        '
        'checkAP
        '
        Me.checkAP.Location = New System.Drawing.Point(112, 94)
        Me.checkAP.Name = "checkAP"
        Me.checkAP.Size = New System.Drawing.Size(40, 16)
        Me.checkAP.TabIndex = 152
        Me.checkAP.Text = "AP"
        '
        'checkBP
        '
        Me.checkBP.Checked = True
        Me.checkBP.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkBP.Location = New System.Drawing.Point(32, 94)
        Me.checkBP.Name = "checkBP"
        Me.checkBP.Size = New System.Drawing.Size(40, 16)
        Me.checkBP.TabIndex = 151
        Me.checkBP.Text = "BP"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.WindowText
        Me.Label5.Location = New System.Drawing.Point(8, 416)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(200, 1)
        Me.Label5.TabIndex = 150
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(8, 304)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 1)
        Me.Label4.TabIndex = 149
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(8, 224)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 1)
        Me.Label3.TabIndex = 148
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(8, 130)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 1)
        Me.Label1.TabIndex = 147
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(8, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 1)
        Me.Label2.TabIndex = 146
        '
        'lblCameraResolution
        '
        Me.lblCameraResolution.Location = New System.Drawing.Point(8, 24)
        Me.lblCameraResolution.Name = "lblCameraResolution"
        Me.lblCameraResolution.Size = New System.Drawing.Size(104, 16)
        Me.lblCameraResolution.TabIndex = 145
        Me.lblCameraResolution.Text = "Resolution to use:"
        '
        'chkUseDefaultLocation
        '
        Me.chkUseDefaultLocation.BackColor = System.Drawing.SystemColors.Control
        Me.chkUseDefaultLocation.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkUseDefaultLocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUseDefaultLocation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkUseDefaultLocation.Location = New System.Drawing.Point(8, 264)
        Me.chkUseDefaultLocation.Name = "chkUseDefaultLocation"
        Me.chkUseDefaultLocation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkUseDefaultLocation.Size = New System.Drawing.Size(248, 32)
        Me.chkUseDefaultLocation.TabIndex = 144
        Me.chkUseDefaultLocation.Text = "Use ""Default"" location.  (Only supported on certain products.)"
        Me.chkUseDefaultLocation.UseVisualStyleBackColor = False
        '
        'comboCameraResolution
        '
        Me.comboCameraResolution.Items.AddRange(New Object() {"VGA", "QVGA", "SQVGA", "QQVGA", "QQQVGA", "CIF", "QCIF", "QQCIF", "1280x960 or 4VGA", "1280x1024 or SXGA", "128x96 or SQCIF", "UXGA", "2048x1536", "Enhanced Viewfinder Min Res", "Enhanced Viewfinder Max Res"})
        Me.comboCameraResolution.Location = New System.Drawing.Point(8, 40)
        Me.comboCameraResolution.Name = "comboCameraResolution"
        Me.comboCameraResolution.Size = New System.Drawing.Size(184, 21)
        Me.comboCameraResolution.TabIndex = 143
        Me.comboCameraResolution.Text = "Select Resolution to use"
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(352, 32)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(368, 16)
        Me.lblStatus.TabIndex = 142
        Me.lblStatus.Text = "Controlled in Code"
        Me.lblStatus.Visible = False
        '
        'chkDisableResults
        '
        Me.chkDisableResults.BackColor = System.Drawing.SystemColors.Control
        Me.chkDisableResults.Checked = True
        Me.chkDisableResults.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDisableResults.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableResults.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDisableResults.Location = New System.Drawing.Point(8, 200)
        Me.chkDisableResults.Name = "chkDisableResults"
        Me.chkDisableResults.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableResults.Size = New System.Drawing.Size(203, 18)
        Me.chkDisableResults.TabIndex = 141
        Me.chkDisableResults.Text = "Disable Individual Command Display"
        Me.chkDisableResults.UseVisualStyleBackColor = False
        '
        'lblStoreTime
        '
        Me.lblStoreTime.Location = New System.Drawing.Point(8, 368)
        Me.lblStoreTime.Name = "lblStoreTime"
        Me.lblStoreTime.Size = New System.Drawing.Size(256, 16)
        Me.lblStoreTime.TabIndex = 140
        Me.lblStoreTime.Text = "Time to allow picture to store before download:"
        '
        'txtStoreTime
        '
        Me.txtStoreTime.Location = New System.Drawing.Point(56, 384)
        Me.txtStoreTime.Name = "txtStoreTime"
        Me.txtStoreTime.Size = New System.Drawing.Size(32, 20)
        Me.txtStoreTime.TabIndex = 139
        Me.txtStoreTime.Text = "1"
        Me.txtStoreTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblViewfinderTime
        '
        Me.lblViewfinderTime.Location = New System.Drawing.Point(8, 320)
        Me.lblViewfinderTime.Name = "lblViewfinderTime"
        Me.lblViewfinderTime.Size = New System.Drawing.Size(136, 16)
        Me.lblViewfinderTime.TabIndex = 138
        Me.lblViewfinderTime.Text = "Time to start viewfinder:"
        '
        'txtViewfinderTime
        '
        Me.txtViewfinderTime.Location = New System.Drawing.Point(56, 336)
        Me.txtViewfinderTime.Name = "txtViewfinderTime"
        Me.txtViewfinderTime.Size = New System.Drawing.Size(32, 20)
        Me.txtViewfinderTime.TabIndex = 137
        Me.txtViewfinderTime.Text = "1"
        Me.txtViewfinderTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdDownloadOnly
        '
        Me.cmdDownloadOnly.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDownloadOnly.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDownloadOnly.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDownloadOnly.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDownloadOnly.Location = New System.Drawing.Point(24, 488)
        Me.cmdDownloadOnly.Name = "cmdDownloadOnly"
        Me.cmdDownloadOnly.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDownloadOnly.Size = New System.Drawing.Size(184, 25)
        Me.cmdDownloadOnly.TabIndex = 136
        Me.cmdDownloadOnly.Text = "Download and display file only"
        Me.cmdDownloadOnly.UseVisualStyleBackColor = False
        '
        'lblPathFile
        '
        Me.lblPathFile.Location = New System.Drawing.Point(0, 240)
        Me.lblPathFile.Name = "lblPathFile"
        Me.lblPathFile.Size = New System.Drawing.Size(104, 16)
        Me.lblPathFile.TabIndex = 135
        Me.lblPathFile.Text = "Path and Filename:"
        '
        'txtPathFile
        '
        Me.txtPathFile.Location = New System.Drawing.Point(104, 240)
        Me.txtPathFile.Name = "txtPathFile"
        Me.txtPathFile.Size = New System.Drawing.Size(136, 20)
        Me.txtPathFile.TabIndex = 134
        Me.txtPathFile.Text = "/a/temp.jpg"
        '
        'chkFSACDump
        '
        Me.chkFSACDump.BackColor = System.Drawing.SystemColors.Control
        Me.chkFSACDump.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkFSACDump.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFSACDump.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkFSACDump.Location = New System.Drawing.Point(8, 184)
        Me.chkFSACDump.Name = "chkFSACDump"
        Me.chkFSACDump.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkFSACDump.Size = New System.Drawing.Size(112, 17)
        Me.chkFSACDump.TabIndex = 133
        Me.chkFSACDump.Text = "FSAC Dump File"
        Me.chkFSACDump.UseVisualStyleBackColor = False
        '
        'chkDeletePicture
        '
        Me.chkDeletePicture.BackColor = System.Drawing.SystemColors.Control
        Me.chkDeletePicture.Checked = True
        Me.chkDeletePicture.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDeletePicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDeletePicture.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDeletePicture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDeletePicture.Location = New System.Drawing.Point(8, 168)
        Me.chkDeletePicture.Name = "chkDeletePicture"
        Me.chkDeletePicture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDeletePicture.Size = New System.Drawing.Size(200, 17)
        Me.chkDeletePicture.TabIndex = 132
        Me.chkDeletePicture.Text = "Delete picture in phone when done."
        Me.chkDeletePicture.UseVisualStyleBackColor = False
        '
        'SaveToFile
        '
        Me.SaveToFile.BackColor = System.Drawing.SystemColors.Control
        Me.SaveToFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.SaveToFile.Enabled = False
        Me.SaveToFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveToFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SaveToFile.Location = New System.Drawing.Point(112, 456)
        Me.SaveToFile.Name = "SaveToFile"
        Me.SaveToFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SaveToFile.Size = New System.Drawing.Size(97, 25)
        Me.SaveToFile.TabIndex = 129
        Me.SaveToFile.Text = "Save To File"
        Me.SaveToFile.UseVisualStyleBackColor = False
        '
        'CameraPicture
        '
        Me.CameraPicture.BackColor = System.Drawing.SystemColors.Control
        Me.CameraPicture.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CameraPicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.CameraPicture.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CameraPicture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CameraPicture.Location = New System.Drawing.Point(288, 56)
        Me.CameraPicture.MaximumSize = New System.Drawing.Size(592, 496)
        Me.CameraPicture.MinimumSize = New System.Drawing.Size(592, 496)
        Me.CameraPicture.Name = "CameraPicture"
        Me.CameraPicture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CameraPicture.Size = New System.Drawing.Size(592, 496)
        Me.CameraPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.CameraPicture.TabIndex = 128
        Me.CameraPicture.TabStop = False
        '
        'cmdCameraTakePicture
        '
        Me.cmdCameraTakePicture.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCameraTakePicture.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCameraTakePicture.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCameraTakePicture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCameraTakePicture.Location = New System.Drawing.Point(24, 456)
        Me.cmdCameraTakePicture.Name = "cmdCameraTakePicture"
        Me.cmdCameraTakePicture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCameraTakePicture.Size = New System.Drawing.Size(89, 25)
        Me.cmdCameraTakePicture.TabIndex = 127
        Me.cmdCameraTakePicture.Text = "Take Picture"
        Me.cmdCameraTakePicture.UseVisualStyleBackColor = False
        '
        'lblNote2
        '
        Me.lblNote2.BackColor = System.Drawing.SystemColors.Control
        Me.lblNote2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblNote2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNote2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNote2.Location = New System.Drawing.Point(8, 0)
        Me.lblNote2.Name = "lblNote2"
        Me.lblNote2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNote2.Size = New System.Drawing.Size(848, 16)
        Me.lblNote2.TabIndex = 131
        Me.lblNote2.Text = "Note:  This process is meant to provide a simple method to quick test the camera " & _
            "for functionality.  This is NOT meant to be used for any kind of quality testing " & _
            "in any way."
        '
        'lblCamera
        '
        Me.lblCamera.BackColor = System.Drawing.SystemColors.Control
        Me.lblCamera.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCamera.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCamera.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCamera.Location = New System.Drawing.Point(8, 560)
        Me.lblCamera.Name = "lblCamera"
        Me.lblCamera.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCamera.Size = New System.Drawing.Size(872, 40)
        Me.lblCamera.TabIndex = 130
        Me.lblCamera.Text = resources.GetString("lblCamera.Text")
        '
        'CheckBoxSuspend
        '
        Me.CheckBoxSuspend.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBoxSuspend.Checked = True
        Me.CheckBoxSuspend.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxSuspend.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBoxSuspend.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxSuspend.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBoxSuspend.Location = New System.Drawing.Point(8, 152)
        Me.CheckBoxSuspend.Name = "CheckBoxSuspend"
        Me.CheckBoxSuspend.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBoxSuspend.Size = New System.Drawing.Size(200, 17)
        Me.CheckBoxSuspend.TabIndex = 156
        Me.CheckBoxSuspend.Text = "Suspend Phone?"
        Me.CheckBoxSuspend.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.WindowText
        Me.Label7.Location = New System.Drawing.Point(8, 109)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(200, 1)
        Me.Label7.TabIndex = 157
        '
        'CheckBox3GSM
        '
        Me.CheckBox3GSM.Location = New System.Drawing.Point(32, 113)
        Me.CheckBox3GSM.Name = "CheckBox3GSM"
        Me.CheckBox3GSM.Size = New System.Drawing.Size(60, 16)
        Me.CheckBox3GSM.TabIndex = 158
        Me.CheckBox3GSM.Text = "3GSM MA"
        '
        'CheckBoxAllOthers
        '
        Me.CheckBoxAllOthers.Checked = True
        Me.CheckBoxAllOthers.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxAllOthers.Location = New System.Drawing.Point(112, 113)
        Me.CheckBoxAllOthers.Name = "CheckBoxAllOthers"
        Me.CheckBoxAllOthers.Size = New System.Drawing.Size(80, 16)
        Me.CheckBoxAllOthers.TabIndex = 159
        Me.CheckBoxAllOthers.Text = "All Others"
        '
        'FormMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(888, 600)
        Me.Controls.Add(Me.CheckBox3GSM)
        Me.Controls.Add(Me.CheckBoxAllOthers)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.CheckBoxSuspend)
        Me.Controls.Add(Me.checkExternal)
        Me.Controls.Add(Me.checkBP)
        Me.Controls.Add(Me.chkDisableResults)
        Me.Controls.Add(Me.txtStoreTime)
        Me.Controls.Add(Me.txtViewfinderTime)
        Me.Controls.Add(Me.txtPathFile)
        Me.Controls.Add(Me.chkDeletePicture)
        Me.Controls.Add(Me.checkInternal)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.checkAP)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblCameraResolution)
        Me.Controls.Add(Me.chkUseDefaultLocation)
        Me.Controls.Add(Me.comboCameraResolution)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.lblStoreTime)
        Me.Controls.Add(Me.lblViewfinderTime)
        Me.Controls.Add(Me.cmdDownloadOnly)
        Me.Controls.Add(Me.lblPathFile)
        Me.Controls.Add(Me.chkFSACDump)
        Me.Controls.Add(Me.SaveToFile)
        Me.Controls.Add(Me.CameraPicture)
        Me.Controls.Add(Me.cmdCameraTakePicture)
        Me.Controls.Add(Me.lblNote2)
        Me.Controls.Add(Me.lblCamera)
        Me.Controls.Add(Me.txtStatus)
        Me.Controls.Add(Me.lblRadioConnection)
        Me.Controls.Add(Me.PictureBoxRadioConnection)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(896, 728)
        Me.Menu = Me.MainMenu1
        Me.Name = "FormMain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Camera Tester"
        CType(Me.PictureBoxRadioConnection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CameraPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblRadioConnection As System.Windows.Forms.Label
    Friend WithEvents PictureBoxRadioConnection As System.Windows.Forms.PictureBox
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuSettings As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuGNPOUSB As System.Windows.Forms.MenuItem
    Friend WithEvents MenuPSTUSB As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuGNPOBLAN As System.Windows.Forms.MenuItem
    Friend WithEvents MenuPSTBLAN As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuCmdFormatP2K As System.Windows.Forms.MenuItem
    Friend WithEvents MenuCmdFormatP2K05 As System.Windows.Forms.MenuItem
    Public WithEvents txtStatus As System.Windows.Forms.RichTextBox
    Friend WithEvents MenuMLinkUSB As System.Windows.Forms.MenuItem
    Friend WithEvents MenuMLinkBLAN As System.Windows.Forms.MenuItem
    Friend WithEvents checkInternal As System.Windows.Forms.CheckBox
    Friend WithEvents checkExternal As System.Windows.Forms.CheckBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents checkAP As System.Windows.Forms.CheckBox
    Friend WithEvents checkBP As System.Windows.Forms.CheckBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblCameraResolution As System.Windows.Forms.Label
    Public WithEvents chkUseDefaultLocation As System.Windows.Forms.CheckBox
    Friend WithEvents comboCameraResolution As System.Windows.Forms.ComboBox
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Public WithEvents chkDisableResults As System.Windows.Forms.CheckBox
    Friend WithEvents lblStoreTime As System.Windows.Forms.Label
    Friend WithEvents txtStoreTime As System.Windows.Forms.TextBox
    Friend WithEvents lblViewfinderTime As System.Windows.Forms.Label
    Friend WithEvents txtViewfinderTime As System.Windows.Forms.TextBox
    Public WithEvents cmdDownloadOnly As System.Windows.Forms.Button
    Friend WithEvents lblPathFile As System.Windows.Forms.Label
    Friend WithEvents txtPathFile As System.Windows.Forms.TextBox
    Public WithEvents chkFSACDump As System.Windows.Forms.CheckBox
    Public WithEvents chkDeletePicture As System.Windows.Forms.CheckBox
    Public WithEvents SaveToFile As System.Windows.Forms.Button
    Public WithEvents CameraPicture As System.Windows.Forms.PictureBox
    Public WithEvents cmdCameraTakePicture As System.Windows.Forms.Button
    Public WithEvents lblNote2 As System.Windows.Forms.Label
    Public WithEvents lblCamera As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Public WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CheckBox3GSM As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAllOthers As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxSuspend As System.Windows.Forms.CheckBox

End Class
