Partial Class FormMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ButtonFullBackup As System.Windows.Forms.Button
    Friend WithEvents ButtonRestore As System.Windows.Forms.Button
    Friend WithEvents CheckBoxBackuptoServer As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxBackupNumberElemsBackedUp As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxBackupNumberElemsMissing As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxBackupNumberElemsSecured As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxBackupListBackedup As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxBackupListMissing As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxBackupListSecured As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxRestorefromServer As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxRestoreListRestoredOk As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRestoreNumberElemsRestoredOk As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRestoreListMissing As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRestoreNumberElemsMissing As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRestoreListExtra As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRestoreNumberElemsExtra As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRestoreListSecured As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRestoreNumberElemsSecured As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents txtStatus As System.Windows.Forms.RichTextBox

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer. 
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.txtStatus = New System.Windows.Forms.RichTextBox
        Me.ButtonFullBackup = New System.Windows.Forms.Button
        Me.ButtonRestore = New System.Windows.Forms.Button
        Me.CheckBoxBackuptoServer = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBoxBackupNumberElemsBackedUp = New System.Windows.Forms.TextBox
        Me.TextBoxBackupNumberElemsMissing = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxBackupNumberElemsSecured = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxBackupListBackedup = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBoxBackupListMissing = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBoxBackupListSecured = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.CheckBoxRestorefromServer = New System.Windows.Forms.CheckBox
        Me.TextBoxRestoreListRestoredOk = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBoxRestoreNumberElemsRestoredOk = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBoxRestoreListMissing = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBoxRestoreNumberElemsMissing = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBoxRestoreListExtra = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBoxRestoreNumberElemsExtra = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBoxRestoreListSecured = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBoxRestoreNumberElemsSecured = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Label15 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'txtStatus
        '
        Me.txtStatus.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatus.Location = New System.Drawing.Point(2, 5)
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Size = New System.Drawing.Size(698, 78)
        Me.txtStatus.TabIndex = 65
        Me.txtStatus.Text = ""
        '
        'ButtonFullBackup
        '
        Me.ButtonFullBackup.Location = New System.Drawing.Point(22, 102)
        Me.ButtonFullBackup.Name = "ButtonFullBackup"
        Me.ButtonFullBackup.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFullBackup.TabIndex = 66
        Me.ButtonFullBackup.Text = "Full Backup"
        Me.ButtonFullBackup.UseVisualStyleBackColor = True
        '
        'ButtonRestore
        '
        Me.ButtonRestore.Location = New System.Drawing.Point(378, 102)
        Me.ButtonRestore.Name = "ButtonRestore"
        Me.ButtonRestore.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRestore.TabIndex = 67
        Me.ButtonRestore.Text = "Restore"
        Me.ButtonRestore.UseVisualStyleBackColor = True
        '
        'CheckBoxBackuptoServer
        '
        Me.CheckBoxBackuptoServer.AutoSize = True
        Me.CheckBoxBackuptoServer.Checked = True
        Me.CheckBoxBackuptoServer.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxBackuptoServer.Location = New System.Drawing.Point(115, 102)
        Me.CheckBoxBackuptoServer.Name = "CheckBoxBackuptoServer"
        Me.CheckBoxBackuptoServer.Size = New System.Drawing.Size(179, 17)
        Me.CheckBoxBackuptoServer.TabIndex = 68
        Me.CheckBoxBackuptoServer.Text = "Backup to main Anthem Server?"
        Me.CheckBoxBackuptoServer.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 139)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(134, 13)
        Me.Label1.TabIndex = 69
        Me.Label1.Text = "Number of IDs stored in file"
        '
        'TextBoxBackupNumberElemsBackedUp
        '
        Me.TextBoxBackupNumberElemsBackedUp.Location = New System.Drawing.Point(22, 155)
        Me.TextBoxBackupNumberElemsBackedUp.Name = "TextBoxBackupNumberElemsBackedUp"
        Me.TextBoxBackupNumberElemsBackedUp.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxBackupNumberElemsBackedUp.TabIndex = 70
        '
        'TextBoxBackupNumberElemsMissing
        '
        Me.TextBoxBackupNumberElemsMissing.Location = New System.Drawing.Point(22, 274)
        Me.TextBoxBackupNumberElemsMissing.Name = "TextBoxBackupNumberElemsMissing"
        Me.TextBoxBackupNumberElemsMissing.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxBackupNumberElemsMissing.TabIndex = 72
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(19, 258)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 13)
        Me.Label2.TabIndex = 71
        Me.Label2.Text = "Number of IDs missing"
        '
        'TextBoxBackupNumberElemsSecured
        '
        Me.TextBoxBackupNumberElemsSecured.Location = New System.Drawing.Point(22, 393)
        Me.TextBoxBackupNumberElemsSecured.Name = "TextBoxBackupNumberElemsSecured"
        Me.TextBoxBackupNumberElemsSecured.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxBackupNumberElemsSecured.TabIndex = 74
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(19, 377)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(116, 13)
        Me.Label3.TabIndex = 73
        Me.Label3.Text = "Number of IDs secured"
        '
        'TextBoxBackupListBackedup
        '
        Me.TextBoxBackupListBackedup.Location = New System.Drawing.Point(22, 198)
        Me.TextBoxBackupListBackedup.Multiline = True
        Me.TextBoxBackupListBackedup.Name = "TextBoxBackupListBackedup"
        Me.TextBoxBackupListBackedup.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxBackupListBackedup.Size = New System.Drawing.Size(264, 50)
        Me.TextBoxBackupListBackedup.TabIndex = 76
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(19, 182)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 13)
        Me.Label4.TabIndex = 75
        Me.Label4.Text = "ID List backed up"
        '
        'TextBoxBackupListMissing
        '
        Me.TextBoxBackupListMissing.Location = New System.Drawing.Point(22, 315)
        Me.TextBoxBackupListMissing.Multiline = True
        Me.TextBoxBackupListMissing.Name = "TextBoxBackupListMissing"
        Me.TextBoxBackupListMissing.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxBackupListMissing.Size = New System.Drawing.Size(264, 50)
        Me.TextBoxBackupListMissing.TabIndex = 78
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(19, 299)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 13)
        Me.Label5.TabIndex = 77
        Me.Label5.Text = "Missing List"
        '
        'TextBoxBackupListSecured
        '
        Me.TextBoxBackupListSecured.Location = New System.Drawing.Point(22, 433)
        Me.TextBoxBackupListSecured.Multiline = True
        Me.TextBoxBackupListSecured.Name = "TextBoxBackupListSecured"
        Me.TextBoxBackupListSecured.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxBackupListSecured.Size = New System.Drawing.Size(264, 50)
        Me.TextBoxBackupListSecured.TabIndex = 80
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(19, 417)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 13)
        Me.Label6.TabIndex = 79
        Me.Label6.Text = "Secured List"
        '
        'CheckBoxRestorefromServer
        '
        Me.CheckBoxRestorefromServer.AutoSize = True
        Me.CheckBoxRestorefromServer.Checked = True
        Me.CheckBoxRestorefromServer.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxRestorefromServer.Location = New System.Drawing.Point(491, 102)
        Me.CheckBoxRestorefromServer.Name = "CheckBoxRestorefromServer"
        Me.CheckBoxRestorefromServer.Size = New System.Drawing.Size(190, 17)
        Me.CheckBoxRestorefromServer.TabIndex = 81
        Me.CheckBoxRestorefromServer.Text = "Restore from main Anthem Server?"
        Me.CheckBoxRestorefromServer.UseVisualStyleBackColor = True
        '
        'TextBoxRestoreListRestoredOk
        '
        Me.TextBoxRestoreListRestoredOk.Location = New System.Drawing.Point(378, 198)
        Me.TextBoxRestoreListRestoredOk.Multiline = True
        Me.TextBoxRestoreListRestoredOk.Name = "TextBoxRestoreListRestoredOk"
        Me.TextBoxRestoreListRestoredOk.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxRestoreListRestoredOk.Size = New System.Drawing.Size(264, 50)
        Me.TextBoxRestoreListRestoredOk.TabIndex = 85
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(375, 182)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(138, 13)
        Me.Label7.TabIndex = 84
        Me.Label7.Text = "ID List restored successfully"
        '
        'TextBoxRestoreNumberElemsRestoredOk
        '
        Me.TextBoxRestoreNumberElemsRestoredOk.Location = New System.Drawing.Point(378, 155)
        Me.TextBoxRestoreNumberElemsRestoredOk.Name = "TextBoxRestoreNumberElemsRestoredOk"
        Me.TextBoxRestoreNumberElemsRestoredOk.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxRestoreNumberElemsRestoredOk.TabIndex = 83
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(375, 139)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(176, 13)
        Me.Label8.TabIndex = 82
        Me.Label8.Text = "Number of IDs restored successfully"
        '
        'TextBoxRestoreListMissing
        '
        Me.TextBoxRestoreListMissing.Location = New System.Drawing.Point(378, 315)
        Me.TextBoxRestoreListMissing.Multiline = True
        Me.TextBoxRestoreListMissing.Name = "TextBoxRestoreListMissing"
        Me.TextBoxRestoreListMissing.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxRestoreListMissing.Size = New System.Drawing.Size(264, 50)
        Me.TextBoxRestoreListMissing.TabIndex = 89
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(375, 299)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 13)
        Me.Label9.TabIndex = 88
        Me.Label9.Text = "Missing List"
        '
        'TextBoxRestoreNumberElemsMissing
        '
        Me.TextBoxRestoreNumberElemsMissing.Location = New System.Drawing.Point(378, 274)
        Me.TextBoxRestoreNumberElemsMissing.Name = "TextBoxRestoreNumberElemsMissing"
        Me.TextBoxRestoreNumberElemsMissing.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxRestoreNumberElemsMissing.TabIndex = 87
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(375, 258)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(112, 13)
        Me.Label10.TabIndex = 86
        Me.Label10.Text = "Number of IDs missing"
        '
        'TextBoxRestoreListExtra
        '
        Me.TextBoxRestoreListExtra.Location = New System.Drawing.Point(378, 433)
        Me.TextBoxRestoreListExtra.Multiline = True
        Me.TextBoxRestoreListExtra.Name = "TextBoxRestoreListExtra"
        Me.TextBoxRestoreListExtra.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxRestoreListExtra.Size = New System.Drawing.Size(264, 50)
        Me.TextBoxRestoreListExtra.TabIndex = 93
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(375, 417)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(50, 13)
        Me.Label11.TabIndex = 92
        Me.Label11.Text = "Extra List"
        '
        'TextBoxRestoreNumberElemsExtra
        '
        Me.TextBoxRestoreNumberElemsExtra.Location = New System.Drawing.Point(378, 392)
        Me.TextBoxRestoreNumberElemsExtra.Name = "TextBoxRestoreNumberElemsExtra"
        Me.TextBoxRestoreNumberElemsExtra.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxRestoreNumberElemsExtra.TabIndex = 91
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(375, 376)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(101, 13)
        Me.Label12.TabIndex = 90
        Me.Label12.Text = "Number of IDs extra"
        '
        'TextBoxRestoreListSecured
        '
        Me.TextBoxRestoreListSecured.Location = New System.Drawing.Point(378, 550)
        Me.TextBoxRestoreListSecured.Multiline = True
        Me.TextBoxRestoreListSecured.Name = "TextBoxRestoreListSecured"
        Me.TextBoxRestoreListSecured.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxRestoreListSecured.Size = New System.Drawing.Size(264, 50)
        Me.TextBoxRestoreListSecured.TabIndex = 97
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(375, 534)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(66, 13)
        Me.Label13.TabIndex = 96
        Me.Label13.Text = "Secured List"
        '
        'TextBoxRestoreNumberElemsSecured
        '
        Me.TextBoxRestoreNumberElemsSecured.Location = New System.Drawing.Point(378, 510)
        Me.TextBoxRestoreNumberElemsSecured.Name = "TextBoxRestoreNumberElemsSecured"
        Me.TextBoxRestoreNumberElemsSecured.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxRestoreNumberElemsSecured.TabIndex = 95
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(375, 494)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(116, 13)
        Me.Label14.TabIndex = 94
        Me.Label14.Text = "Number of IDs secured"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(12, 604)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(669, 29)
        Me.Label15.TabIndex = 98
        Me.Label15.Text = "This common process will function for any product that supports the UDD_BACKUP te" & _
            "st command from the Common test command document."
        '
        'FormMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(704, 632)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TextBoxRestoreListSecured)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextBoxRestoreNumberElemsSecured)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TextBoxRestoreListExtra)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBoxRestoreNumberElemsExtra)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TextBoxRestoreListMissing)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBoxRestoreNumberElemsMissing)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBoxRestoreListRestoredOk)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBoxRestoreNumberElemsRestoredOk)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.CheckBoxRestorefromServer)
        Me.Controls.Add(Me.TextBoxBackupListSecured)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBoxBackupListMissing)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBoxBackupListBackedup)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBoxBackupNumberElemsSecured)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBoxBackupNumberElemsMissing)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxBackupNumberElemsBackedUp)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CheckBoxBackuptoServer)
        Me.Controls.Add(Me.ButtonRestore)
        Me.Controls.Add(Me.ButtonFullBackup)
        Me.Controls.Add(Me.txtStatus)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(712, 659)
        Me.Menu = Me.MainMenu1
        Me.MinimumSize = New System.Drawing.Size(712, 659)
        Me.Name = "FormMain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Common Backup GUI"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
