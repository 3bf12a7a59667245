Partial Public Class FormMain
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents txtDirectory As System.Windows.Forms.TextBox
    Friend WithEvents lblDirectory As System.Windows.Forms.Label
    Friend WithEvents cmdDeleteFile As System.Windows.Forms.Button
    Friend WithEvents cmdDisableLogging As System.Windows.Forms.Button
    Friend WithEvents cmdEnableLogging As System.Windows.Forms.Button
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
    Friend WithEvents cmdDownloadandParse As System.Windows.Forms.Button
    Public WithEvents txtStatus As System.Windows.Forms.RichTextBox
    Friend WithEvents lblRadioConnection As System.Windows.Forms.Label
    Friend WithEvents PictureBoxRadioConnection As System.Windows.Forms.PictureBox
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents cmdParsefromComputer As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents cmdStop As System.Windows.Forms.Button
    Friend WithEvents ButtonCheckLoggingStatus As System.Windows.Forms.Button
    Friend WithEvents MenuMLinkUSB As System.Windows.Forms.MenuItem
    Friend WithEvents MenuMLinkBLAN As System.Windows.Forms.MenuItem
    'Note: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormMain))
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.txtDirectory = New System.Windows.Forms.TextBox
        Me.lblDirectory = New System.Windows.Forms.Label
        Me.cmdDeleteFile = New System.Windows.Forms.Button
        Me.cmdDownloadandParse = New System.Windows.Forms.Button
        Me.cmdDisableLogging = New System.Windows.Forms.Button
        Me.cmdEnableLogging = New System.Windows.Forms.Button
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuSettings = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuGNPOUSB = New System.Windows.Forms.MenuItem
        Me.MenuPSTUSB = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.MenuGNPOBLAN = New System.Windows.Forms.MenuItem
        Me.MenuPSTBLAN = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuCmdFormatP2K = New System.Windows.Forms.MenuItem
        Me.MenuCmdFormatP2K05 = New System.Windows.Forms.MenuItem
        Me.txtStatus = New System.Windows.Forms.RichTextBox
        Me.lblRadioConnection = New System.Windows.Forms.Label
        Me.PictureBoxRadioConnection = New System.Windows.Forms.PictureBox
        Me.lblStatus = New System.Windows.Forms.Label
        Me.cmdParsefromComputer = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.cmdStop = New System.Windows.Forms.Button
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.ButtonCheckLoggingStatus = New System.Windows.Forms.Button
        Me.MenuMLinkUSB = New System.Windows.Forms.MenuItem
        Me.MenuMLinkBLAN = New System.Windows.Forms.MenuItem
        Me.SuspendLayout()
        '
        'txtDirectory
        '
        Me.txtDirectory.Location = New System.Drawing.Point(72, 8)
        Me.txtDirectory.Name = "txtDirectory"
        Me.txtDirectory.Size = New System.Drawing.Size(176, 20)
        Me.txtDirectory.TabIndex = 2
        Me.txtDirectory.Text = "/a/mobile"
        '
        'lblDirectory
        '
        Me.lblDirectory.Location = New System.Drawing.Point(8, 8)
        Me.lblDirectory.Name = "lblDirectory"
        Me.lblDirectory.Size = New System.Drawing.Size(56, 16)
        Me.lblDirectory.TabIndex = 3
        Me.lblDirectory.Text = "Directory:"
        Me.lblDirectory.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdDeleteFile
        '
        Me.cmdDeleteFile.Location = New System.Drawing.Point(136, 80)
        Me.cmdDeleteFile.Name = "cmdDeleteFile"
        Me.cmdDeleteFile.Size = New System.Drawing.Size(208, 24)
        Me.cmdDeleteFile.TabIndex = 9
        Me.cmdDeleteFile.Text = "Delete Log File in phone"
        '
        'cmdDownloadandParse
        '
        Me.cmdDownloadandParse.Location = New System.Drawing.Point(136, 104)
        Me.cmdDownloadandParse.Name = "cmdDownloadandParse"
        Me.cmdDownloadandParse.Size = New System.Drawing.Size(208, 24)
        Me.cmdDownloadandParse.TabIndex = 8
        Me.cmdDownloadandParse.Text = "Download Log from phone and Parse"
        '
        'cmdDisableLogging
        '
        Me.cmdDisableLogging.Location = New System.Drawing.Point(16, 104)
        Me.cmdDisableLogging.Name = "cmdDisableLogging"
        Me.cmdDisableLogging.Size = New System.Drawing.Size(112, 24)
        Me.cmdDisableLogging.TabIndex = 7
        Me.cmdDisableLogging.Text = "Disable Logging"
        '
        'cmdEnableLogging
        '
        Me.cmdEnableLogging.Location = New System.Drawing.Point(16, 80)
        Me.cmdEnableLogging.Name = "cmdEnableLogging"
        Me.cmdEnableLogging.Size = New System.Drawing.Size(112, 24)
        Me.cmdEnableLogging.TabIndex = 6
        Me.cmdEnableLogging.Text = "Enable Logging"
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
        Me.txtStatus.Location = New System.Drawing.Point(8, 192)
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Size = New System.Drawing.Size(345, 72)
        Me.txtStatus.TabIndex = 52
        Me.txtStatus.Text = ""
        '
        'lblRadioConnection
        '
        Me.lblRadioConnection.Location = New System.Drawing.Point(288, 8)
        Me.lblRadioConnection.Name = "lblRadioConnection"
        Me.lblRadioConnection.Size = New System.Drawing.Size(64, 32)
        Me.lblRadioConnection.TabIndex = 58
        Me.lblRadioConnection.Text = "Radio Detection"
        '
        'PictureBoxRadioConnection
        '
        Me.PictureBoxRadioConnection.Location = New System.Drawing.Point(264, 8)
        Me.PictureBoxRadioConnection.Name = "PictureBoxRadioConnection"
        Me.PictureBoxRadioConnection.Size = New System.Drawing.Size(20, 20)
        Me.PictureBoxRadioConnection.TabIndex = 57
        Me.PictureBoxRadioConnection.TabStop = False
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(8, 40)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(344, 16)
        Me.lblStatus.TabIndex = 59
        '
        'cmdParsefromComputer
        '
        Me.cmdParsefromComputer.Location = New System.Drawing.Point(136, 128)
        Me.cmdParsefromComputer.Name = "cmdParsefromComputer"
        Me.cmdParsefromComputer.Size = New System.Drawing.Size(208, 24)
        Me.cmdParsefromComputer.TabIndex = 60
        Me.cmdParsefromComputer.Text = "Parse file from computer"
        '
        'cmdStop
        '
        Me.cmdStop.Enabled = False
        Me.cmdStop.Location = New System.Drawing.Point(16, 152)
        Me.cmdStop.Name = "cmdStop"
        Me.cmdStop.Size = New System.Drawing.Size(112, 23)
        Me.cmdStop.TabIndex = 61
        Me.cmdStop.Text = "Stop"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(8, 56)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(344, 16)
        Me.ProgressBar1.TabIndex = 62
        Me.ProgressBar1.Visible = False
        '
        'ButtonCheckLoggingStatus
        '
        Me.ButtonCheckLoggingStatus.Location = New System.Drawing.Point(16, 128)
        Me.ButtonCheckLoggingStatus.Name = "ButtonCheckLoggingStatus"
        Me.ButtonCheckLoggingStatus.Size = New System.Drawing.Size(112, 24)
        Me.ButtonCheckLoggingStatus.TabIndex = 63
        Me.ButtonCheckLoggingStatus.Text = "Check Status"
        '
        'MenuMLinkUSB
        '
        Me.MenuMLinkUSB.Index = 2
        Me.MenuMLinkUSB.Text = "M Link USB Driver"
        '
        'MenuMLinkBLAN
        '
        Me.MenuMLinkBLAN.Index = 2
        Me.MenuMLinkBLAN.Text = "M Link BLAN Driver"
        '
        'FormMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(360, 273)
        Me.Controls.Add(Me.ButtonCheckLoggingStatus)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.cmdStop)
        Me.Controls.Add(Me.cmdParsefromComputer)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.lblRadioConnection)
        Me.Controls.Add(Me.PictureBoxRadioConnection)
        Me.Controls.Add(Me.txtStatus)
        Me.Controls.Add(Me.cmdDownloadandParse)
        Me.Controls.Add(Me.cmdDeleteFile)
        Me.Controls.Add(Me.cmdDisableLogging)
        Me.Controls.Add(Me.cmdEnableLogging)
        Me.Controls.Add(Me.lblDirectory)
        Me.Controls.Add(Me.txtDirectory)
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
        Me.Text = "SBCM Parser Utility"
        Me.ResumeLayout(False)

    End Sub

End Class
