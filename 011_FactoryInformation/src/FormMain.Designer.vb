<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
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
    Friend WithEvents MenuMLinkUSB As System.Windows.Forms.MenuItem
    Friend WithEvents MenuMLinkBLAN As System.Windows.Forms.MenuItem
    Friend WithEvents lblRadioConnection As System.Windows.Forms.Label
    Friend WithEvents PictureBoxRadioConnection As System.Windows.Forms.PictureBox
    Public WithEvents txtStatus As System.Windows.Forms.RichTextBox
    Friend WithEvents optFromUserDefFile As System.Windows.Forms.RadioButton
    Friend WithEvents optFromPhoneDefFile As System.Windows.Forms.RadioButton
    Friend WithEvents PanelDefFile As System.Windows.Forms.Panel
    Friend WithEvents lblCDMA1XDefaultFileInfo As System.Windows.Forms.Label
    Friend WithEvents txtDefFileData As System.Windows.Forms.TextBox
    Public WithEvents txtDefFileInfo As System.Windows.Forms.TextBox
    Public WithEvents cmdDefFileInfo As System.Windows.Forms.Button
    Friend WithEvents lblFactoryTrackingInfo As System.Windows.Forms.Label
    Public WithEvents Line1 As System.Windows.Forms.Label
    Friend WithEvents optFromUser As System.Windows.Forms.RadioButton
    Friend WithEvents optFromPhone As System.Windows.Forms.RadioButton
    Friend WithEvents txtFactoryData As System.Windows.Forms.TextBox
    Public WithEvents txtFactoryInfo As System.Windows.Forms.TextBox
    Public WithEvents cmdFactoryInfo As System.Windows.Forms.Button
    Friend WithEvents MenuItemMA As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemMA3G As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemMA3GSM As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemMACDMA As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemMACDMA1X As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemMAGSM As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemMATDMA As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemMACDMA1X5100 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemMACDMA1X5100iDen As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemMACDMA1X6050 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemMACDMA1X6100 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemMACDMA1X6300 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemMACDMA1X6500 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemMACDMA1X6x50 As System.Windows.Forms.MenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonCommandTypeTorlalio As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonCommandTypeQC As System.Windows.Forms.RadioButton
    Friend WithEvents MenuItemMain As System.Windows.Forms.MenuItem

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItemMain = New System.Windows.Forms.MenuItem
        Me.MenuItemMA = New System.Windows.Forms.MenuItem
        Me.MenuItemMA3G = New System.Windows.Forms.MenuItem
        Me.MenuItemMA3GSM = New System.Windows.Forms.MenuItem
        Me.MenuItemMACDMA = New System.Windows.Forms.MenuItem
        Me.MenuItemMACDMA1X = New System.Windows.Forms.MenuItem
        Me.MenuItemMACDMA1X5100 = New System.Windows.Forms.MenuItem
        Me.MenuItemMACDMA1X5100iDen = New System.Windows.Forms.MenuItem
        Me.MenuItemMACDMA1X6050 = New System.Windows.Forms.MenuItem
        Me.MenuItemMACDMA1X6100 = New System.Windows.Forms.MenuItem
        Me.MenuItemMACDMA1X6300 = New System.Windows.Forms.MenuItem
        Me.MenuItemMACDMA1X6500 = New System.Windows.Forms.MenuItem
        Me.MenuItemMACDMA1X6x50 = New System.Windows.Forms.MenuItem
        Me.MenuItemMAGSM = New System.Windows.Forms.MenuItem
        Me.MenuItemMATDMA = New System.Windows.Forms.MenuItem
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
        Me.lblRadioConnection = New System.Windows.Forms.Label
        Me.PictureBoxRadioConnection = New System.Windows.Forms.PictureBox
        Me.txtStatus = New System.Windows.Forms.RichTextBox
        Me.optFromUserDefFile = New System.Windows.Forms.RadioButton
        Me.optFromPhoneDefFile = New System.Windows.Forms.RadioButton
        Me.PanelDefFile = New System.Windows.Forms.Panel
        Me.lblCDMA1XDefaultFileInfo = New System.Windows.Forms.Label
        Me.txtDefFileData = New System.Windows.Forms.TextBox
        Me.txtDefFileInfo = New System.Windows.Forms.TextBox
        Me.cmdDefFileInfo = New System.Windows.Forms.Button
        Me.lblFactoryTrackingInfo = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me.optFromUser = New System.Windows.Forms.RadioButton
        Me.optFromPhone = New System.Windows.Forms.RadioButton
        Me.txtFactoryData = New System.Windows.Forms.TextBox
        Me.txtFactoryInfo = New System.Windows.Forms.TextBox
        Me.cmdFactoryInfo = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButtonCommandTypeTorlalio = New System.Windows.Forms.RadioButton
        Me.RadioButtonCommandTypeQC = New System.Windows.Forms.RadioButton
        CType(Me.PictureBoxRadioConnection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemMain, Me.MenuSettings})
        '
        'MenuItemMain
        '
        Me.MenuItemMain.Index = 0
        Me.MenuItemMain.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemMA})
        Me.MenuItemMain.Text = "Main"
        Me.MenuItemMain.Visible = False
        '
        'MenuItemMA
        '
        Me.MenuItemMA.Index = 0
        Me.MenuItemMA.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemMA3G, Me.MenuItemMA3GSM, Me.MenuItemMACDMA, Me.MenuItemMACDMA1X, Me.MenuItemMAGSM, Me.MenuItemMATDMA})
        Me.MenuItemMA.Text = "MA"
        '
        'MenuItemMA3G
        '
        Me.MenuItemMA3G.Index = 0
        Me.MenuItemMA3G.Text = "3G"
        '
        'MenuItemMA3GSM
        '
        Me.MenuItemMA3GSM.Index = 1
        Me.MenuItemMA3GSM.Text = "3GSM"
        '
        'MenuItemMACDMA
        '
        Me.MenuItemMACDMA.Checked = True
        Me.MenuItemMACDMA.Index = 2
        Me.MenuItemMACDMA.Text = "CDMA"
        '
        'MenuItemMACDMA1X
        '
        Me.MenuItemMACDMA1X.Index = 3
        Me.MenuItemMACDMA1X.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemMACDMA1X5100, Me.MenuItemMACDMA1X5100iDen, Me.MenuItemMACDMA1X6050, Me.MenuItemMACDMA1X6100, Me.MenuItemMACDMA1X6300, Me.MenuItemMACDMA1X6500, Me.MenuItemMACDMA1X6x50})
        Me.MenuItemMACDMA1X.Text = "CDMA1X"
        '
        'MenuItemMACDMA1X5100
        '
        Me.MenuItemMACDMA1X5100.Index = 0
        Me.MenuItemMACDMA1X5100.Text = "5105/5100 Chipset Base"
        '
        'MenuItemMACDMA1X5100iDen
        '
        Me.MenuItemMACDMA1X5100iDen.Index = 1
        Me.MenuItemMACDMA1X5100iDen.Text = "5105/5100 iDEN Chipset Base"
        '
        'MenuItemMACDMA1X6050
        '
        Me.MenuItemMACDMA1X6050.Index = 2
        Me.MenuItemMACDMA1X6050.Text = "6050 Chipset Base"
        '
        'MenuItemMACDMA1X6100
        '
        Me.MenuItemMACDMA1X6100.Index = 3
        Me.MenuItemMACDMA1X6100.Text = "6100 Chipset Base"
        '
        'MenuItemMACDMA1X6300
        '
        Me.MenuItemMACDMA1X6300.Index = 4
        Me.MenuItemMACDMA1X6300.Text = "6300 Chipset Base"
        '
        'MenuItemMACDMA1X6500
        '
        Me.MenuItemMACDMA1X6500.Index = 5
        Me.MenuItemMACDMA1X6500.Text = "6500 Chipset Base"
        '
        'MenuItemMACDMA1X6x50
        '
        Me.MenuItemMACDMA1X6x50.Index = 6
        Me.MenuItemMACDMA1X6x50.Text = "6x50 Chipset Base (6150/6550)"
        '
        'MenuItemMAGSM
        '
        Me.MenuItemMAGSM.Index = 4
        Me.MenuItemMAGSM.Text = "GSM"
        '
        'MenuItemMATDMA
        '
        Me.MenuItemMATDMA.Index = 5
        Me.MenuItemMATDMA.Text = "TDMA"
        '
        'MenuSettings
        '
        Me.MenuSettings.Index = 1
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
        'lblRadioConnection
        '
        Me.lblRadioConnection.Location = New System.Drawing.Point(40, 456)
        Me.lblRadioConnection.Name = "lblRadioConnection"
        Me.lblRadioConnection.Size = New System.Drawing.Size(64, 32)
        Me.lblRadioConnection.TabIndex = 56
        Me.lblRadioConnection.Text = "Radio Detection"
        '
        'PictureBoxRadioConnection
        '
        Me.PictureBoxRadioConnection.Location = New System.Drawing.Point(16, 456)
        Me.PictureBoxRadioConnection.Name = "PictureBoxRadioConnection"
        Me.PictureBoxRadioConnection.Size = New System.Drawing.Size(20, 20)
        Me.PictureBoxRadioConnection.TabIndex = 55
        Me.PictureBoxRadioConnection.TabStop = False
        '
        'txtStatus
        '
        Me.txtStatus.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatus.Location = New System.Drawing.Point(104, 448)
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Size = New System.Drawing.Size(232, 72)
        Me.txtStatus.TabIndex = 61
        Me.txtStatus.Text = ""
        '
        'PanelDefFile
        '
        Me.PanelDefFile.Controls.Add(Me.optFromUserDefFile)
        Me.PanelDefFile.Controls.Add(Me.optFromPhoneDefFile)
        Me.PanelDefFile.Location = New System.Drawing.Point(416, 32)
        Me.PanelDefFile.Name = "PanelDefFile"
        Me.PanelDefFile.Size = New System.Drawing.Size(288, 16)
        Me.PanelDefFile.TabIndex = 138
        '
        'optFromUserDefFile
        '
        Me.optFromUserDefFile.Location = New System.Drawing.Point(120, 0)
        Me.optFromUserDefFile.Name = "optFromUserDefFile"
        Me.optFromUserDefFile.Size = New System.Drawing.Size(168, 16)
        Me.optFromUserDefFile.TabIndex = 139
        Me.optFromUserDefFile.Text = "From User Input"
        '
        'optFromPhoneDefFile
        '
        Me.optFromPhoneDefFile.Checked = True
        Me.optFromPhoneDefFile.Location = New System.Drawing.Point(0, 0)
        Me.optFromPhoneDefFile.Name = "optFromPhoneDefFile"
        Me.optFromPhoneDefFile.Size = New System.Drawing.Size(112, 16)
        Me.optFromPhoneDefFile.TabIndex = 138
        Me.optFromPhoneDefFile.TabStop = True
        Me.optFromPhoneDefFile.Text = "From Phone"
        '
        'lblCDMA1XDefaultFileInfo
        '
        Me.lblCDMA1XDefaultFileInfo.Location = New System.Drawing.Point(424, 8)
        Me.lblCDMA1XDefaultFileInfo.Name = "lblCDMA1XDefaultFileInfo"
        Me.lblCDMA1XDefaultFileInfo.Size = New System.Drawing.Size(288, 24)
        Me.lblCDMA1XDefaultFileInfo.TabIndex = 137
        Me.lblCDMA1XDefaultFileInfo.Text = "CDMA1X Default File Information"
        Me.lblCDMA1XDefaultFileInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDefFileData
        '
        Me.txtDefFileData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDefFileData.Location = New System.Drawing.Point(392, 104)
        Me.txtDefFileData.Multiline = True
        Me.txtDefFileData.Name = "txtDefFileData"
        Me.txtDefFileData.ReadOnly = True
        Me.txtDefFileData.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtDefFileData.Size = New System.Drawing.Size(336, 336)
        Me.txtDefFileData.TabIndex = 136
        Me.txtDefFileData.WordWrap = False
        '
        'txtDefFileInfo
        '
        Me.txtDefFileInfo.AcceptsReturn = True
        Me.txtDefFileInfo.BackColor = System.Drawing.SystemColors.Window
        Me.txtDefFileInfo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDefFileInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDefFileInfo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDefFileInfo.Location = New System.Drawing.Point(456, 56)
        Me.txtDefFileInfo.MaxLength = 0
        Me.txtDefFileInfo.Multiline = True
        Me.txtDefFileInfo.Name = "txtDefFileInfo"
        Me.txtDefFileInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDefFileInfo.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtDefFileInfo.Size = New System.Drawing.Size(265, 37)
        Me.txtDefFileInfo.TabIndex = 134
        Me.txtDefFileInfo.WordWrap = False
        '
        'cmdDefFileInfo
        '
        Me.cmdDefFileInfo.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDefFileInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDefFileInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDefFileInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDefFileInfo.Location = New System.Drawing.Point(392, 64)
        Me.cmdDefFileInfo.Name = "cmdDefFileInfo"
        Me.cmdDefFileInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDefFileInfo.Size = New System.Drawing.Size(57, 19)
        Me.cmdDefFileInfo.TabIndex = 133
        Me.cmdDefFileInfo.Text = "Execute"
        Me.cmdDefFileInfo.UseVisualStyleBackColor = False
        '
        'lblFactoryTrackingInfo
        '
        Me.lblFactoryTrackingInfo.Location = New System.Drawing.Point(40, 0)
        Me.lblFactoryTrackingInfo.Name = "lblFactoryTrackingInfo"
        Me.lblFactoryTrackingInfo.Size = New System.Drawing.Size(288, 24)
        Me.lblFactoryTrackingInfo.TabIndex = 132
        Me.lblFactoryTrackingInfo.Text = "Factory Tracking Information"
        Me.lblFactoryTrackingInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(360, 16)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(1, 420)
        Me.Line1.TabIndex = 131
        '
        'optFromUser
        '
        Me.optFromUser.Location = New System.Drawing.Point(24, 57)
        Me.optFromUser.Name = "optFromUser"
        Me.optFromUser.Size = New System.Drawing.Size(168, 16)
        Me.optFromUser.TabIndex = 130
        Me.optFromUser.Text = "From User Input"
        '
        'optFromPhone
        '
        Me.optFromPhone.Checked = True
        Me.optFromPhone.Location = New System.Drawing.Point(24, 43)
        Me.optFromPhone.Name = "optFromPhone"
        Me.optFromPhone.Size = New System.Drawing.Size(112, 16)
        Me.optFromPhone.TabIndex = 129
        Me.optFromPhone.TabStop = True
        Me.optFromPhone.Text = "From Phone"
        '
        'txtFactoryData
        '
        Me.txtFactoryData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFactoryData.Location = New System.Drawing.Point(8, 135)
        Me.txtFactoryData.Multiline = True
        Me.txtFactoryData.Name = "txtFactoryData"
        Me.txtFactoryData.ReadOnly = True
        Me.txtFactoryData.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtFactoryData.Size = New System.Drawing.Size(336, 305)
        Me.txtFactoryData.TabIndex = 128
        Me.txtFactoryData.WordWrap = False
        '
        'txtFactoryInfo
        '
        Me.txtFactoryInfo.AcceptsReturn = True
        Me.txtFactoryInfo.BackColor = System.Drawing.SystemColors.Window
        Me.txtFactoryInfo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFactoryInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFactoryInfo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFactoryInfo.Location = New System.Drawing.Point(72, 94)
        Me.txtFactoryInfo.MaxLength = 0
        Me.txtFactoryInfo.Multiline = True
        Me.txtFactoryInfo.Name = "txtFactoryInfo"
        Me.txtFactoryInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFactoryInfo.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtFactoryInfo.Size = New System.Drawing.Size(265, 37)
        Me.txtFactoryInfo.TabIndex = 126
        Me.txtFactoryInfo.WordWrap = False
        '
        'cmdFactoryInfo
        '
        Me.cmdFactoryInfo.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFactoryInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFactoryInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFactoryInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFactoryInfo.Location = New System.Drawing.Point(8, 102)
        Me.cmdFactoryInfo.Name = "cmdFactoryInfo"
        Me.cmdFactoryInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFactoryInfo.Size = New System.Drawing.Size(57, 19)
        Me.cmdFactoryInfo.TabIndex = 125
        Me.cmdFactoryInfo.Text = "Execute"
        Me.cmdFactoryInfo.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButtonCommandTypeTorlalio)
        Me.GroupBox1.Controls.Add(Me.RadioButtonCommandTypeQC)
        Me.GroupBox1.Location = New System.Drawing.Point(137, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 54)
        Me.GroupBox1.TabIndex = 140
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Command Type"
        '
        'RadioButtonCommandTypeTorlalio
        '
        Me.RadioButtonCommandTypeTorlalio.Checked = True
        Me.RadioButtonCommandTypeTorlalio.Location = New System.Drawing.Point(14, 32)
        Me.RadioButtonCommandTypeTorlalio.Name = "RadioButtonCommandTypeTorlalio"
        Me.RadioButtonCommandTypeTorlalio.Size = New System.Drawing.Size(168, 16)
        Me.RadioButtonCommandTypeTorlalio.TabIndex = 132
        Me.RadioButtonCommandTypeTorlalio.TabStop = True
        Me.RadioButtonCommandTypeTorlalio.Text = "Torlalio Commands"
        '
        'RadioButtonCommandTypeQC
        '
        Me.RadioButtonCommandTypeQC.Location = New System.Drawing.Point(14, 18)
        Me.RadioButtonCommandTypeQC.Name = "RadioButtonCommandTypeQC"
        Me.RadioButtonCommandTypeQC.Size = New System.Drawing.Size(112, 16)
        Me.RadioButtonCommandTypeQC.TabIndex = 131
        Me.RadioButtonCommandTypeQC.Text = "QC Commands"
        '
        'FormMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(736, 541)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PanelDefFile)
        Me.Controls.Add(Me.lblCDMA1XDefaultFileInfo)
        Me.Controls.Add(Me.txtDefFileData)
        Me.Controls.Add(Me.txtDefFileInfo)
        Me.Controls.Add(Me.cmdDefFileInfo)
        Me.Controls.Add(Me.lblFactoryTrackingInfo)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.optFromUser)
        Me.Controls.Add(Me.optFromPhone)
        Me.Controls.Add(Me.txtFactoryData)
        Me.Controls.Add(Me.txtFactoryInfo)
        Me.Controls.Add(Me.cmdFactoryInfo)
        Me.Controls.Add(Me.txtStatus)
        Me.Controls.Add(Me.lblRadioConnection)
        Me.Controls.Add(Me.PictureBoxRadioConnection)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(744, 568)
        Me.Menu = Me.MainMenu1
        Me.MinimumSize = New System.Drawing.Size(744, 568)
        Me.Name = "FormMain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Factory Information"
        CType(Me.PictureBoxRadioConnection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
