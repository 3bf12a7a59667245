Option Strict Off
Option Explicit On
Partial Friend Class FormCustomButtons
    Inherits System.Windows.Forms.Form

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
    Public WithEvents cmdSetupCustomButtons As System.Windows.Forms.Button
    Public WithEvents imgRCLogo As System.Windows.Forms.PictureBox
    Public WithEvents cmdNewScript As System.Windows.Forms.Button
    Public WithEvents cmdSaveScript As System.Windows.Forms.Button
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents cmdAddWait As System.Windows.Forms.Button
    Public WithEvents txtAddWait As System.Windows.Forms.TextBox
    Public WithEvents lblTime As System.Windows.Forms.Label
    Public WithEvents cmdPollResponsesP2K As System.Windows.Forms.Button
    Public WithEvents cmdAddScriptFile As System.Windows.Forms.Button
    Friend WithEvents chkAutoAddWaitBetweenCommands As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBoxRadioConnection As System.Windows.Forms.PictureBox
    Public WithEvents ButtonWaitForEnum As System.Windows.Forms.Button
    Public WithEvents ButtonAddFlexFile As System.Windows.Forms.Button
    Public WithEvents ButtonAddFlashFile As System.Windows.Forms.Button
    Friend WithEvents NumericUpDownDeviceNumber As System.Windows.Forms.NumericUpDown
    Public WithEvents cmdPollResponsesQC As System.Windows.Forms.Button
    Public WithEvents ButtonAddPrompt As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCustomButtons))
        Me.cmdSetupCustomButtons = New System.Windows.Forms.Button()
        Me.imgRCLogo = New System.Windows.Forms.PictureBox()
        Me.cmdNewScript = New System.Windows.Forms.Button()
        Me.cmdSaveScript = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdAddWait = New System.Windows.Forms.Button()
        Me.txtAddWait = New System.Windows.Forms.TextBox()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.cmdPollResponsesP2K = New System.Windows.Forms.Button()
        Me.cmdAddScriptFile = New System.Windows.Forms.Button()
        Me.chkAutoAddWaitBetweenCommands = New System.Windows.Forms.CheckBox()
        Me.PictureBoxRadioConnection = New System.Windows.Forms.PictureBox()
        Me.ButtonAddPrompt = New System.Windows.Forms.Button()
        Me.ButtonWaitForEnum = New System.Windows.Forms.Button()
        Me.ButtonAddFlexFile = New System.Windows.Forms.Button()
        Me.ButtonAddFlashFile = New System.Windows.Forms.Button()
        Me.NumericUpDownDeviceNumber = New System.Windows.Forms.NumericUpDown()
        Me.cmdPollResponsesQC = New System.Windows.Forms.Button()
        CType(Me.imgRCLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxRadioConnection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDeviceNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdSetupCustomButtons
        '
        Me.cmdSetupCustomButtons.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetupCustomButtons.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetupCustomButtons.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetupCustomButtons.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetupCustomButtons.Location = New System.Drawing.Point(2, 147)
        Me.cmdSetupCustomButtons.Name = "cmdSetupCustomButtons"
        Me.cmdSetupCustomButtons.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetupCustomButtons.Size = New System.Drawing.Size(86, 21)
        Me.cmdSetupCustomButtons.TabIndex = 21
        Me.cmdSetupCustomButtons.Text = " Setup Buttons"
        Me.cmdSetupCustomButtons.UseVisualStyleBackColor = False
        '
        'imgRCLogo
        '
        Me.imgRCLogo.BackColor = System.Drawing.SystemColors.Control
        Me.imgRCLogo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.imgRCLogo.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgRCLogo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.imgRCLogo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.imgRCLogo.Image = CType(resources.GetObject("imgRCLogo.Image"), System.Drawing.Image)
        Me.imgRCLogo.Location = New System.Drawing.Point(4, 1)
        Me.imgRCLogo.Name = "imgRCLogo"
        Me.imgRCLogo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.imgRCLogo.Size = New System.Drawing.Size(80, 110)
        Me.imgRCLogo.TabIndex = 20
        Me.imgRCLogo.TabStop = False
        '
        'cmdNewScript
        '
        Me.cmdNewScript.BackColor = System.Drawing.SystemColors.Control
        Me.cmdNewScript.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdNewScript.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNewScript.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNewScript.Location = New System.Drawing.Point(2, 167)
        Me.cmdNewScript.Name = "cmdNewScript"
        Me.cmdNewScript.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdNewScript.Size = New System.Drawing.Size(86, 21)
        Me.cmdNewScript.TabIndex = 36
        Me.cmdNewScript.Text = "New Script"
        Me.cmdNewScript.UseVisualStyleBackColor = False
        '
        'cmdSaveScript
        '
        Me.cmdSaveScript.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSaveScript.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSaveScript.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSaveScript.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSaveScript.Location = New System.Drawing.Point(2, 196)
        Me.cmdSaveScript.Name = "cmdSaveScript"
        Me.cmdSaveScript.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSaveScript.Size = New System.Drawing.Size(86, 22)
        Me.cmdSaveScript.TabIndex = 37
        Me.cmdSaveScript.Text = "Save Script "
        Me.cmdSaveScript.UseVisualStyleBackColor = False
        Me.cmdSaveScript.Visible = False
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Location = New System.Drawing.Point(2, 218)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(86, 22)
        Me.cmdCancel.TabIndex = 38
        Me.cmdCancel.Text = "Cancel Script"
        Me.cmdCancel.UseVisualStyleBackColor = False
        Me.cmdCancel.Visible = False
        '
        'cmdAddWait
        '
        Me.cmdAddWait.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAddWait.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAddWait.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAddWait.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAddWait.Location = New System.Drawing.Point(2, 240)
        Me.cmdAddWait.Name = "cmdAddWait"
        Me.cmdAddWait.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAddWait.Size = New System.Drawing.Size(86, 22)
        Me.cmdAddWait.TabIndex = 43
        Me.cmdAddWait.Text = "Add Wait"
        Me.cmdAddWait.UseVisualStyleBackColor = False
        Me.cmdAddWait.Visible = False
        '
        'txtAddWait
        '
        Me.txtAddWait.AcceptsReturn = True
        Me.txtAddWait.BackColor = System.Drawing.SystemColors.Window
        Me.txtAddWait.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAddWait.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddWait.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddWait.Location = New System.Drawing.Point(8, 268)
        Me.txtAddWait.MaxLength = 0
        Me.txtAddWait.Name = "txtAddWait"
        Me.txtAddWait.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAddWait.Size = New System.Drawing.Size(47, 20)
        Me.txtAddWait.TabIndex = 42
        Me.txtAddWait.Text = "1000"
        Me.txtAddWait.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAddWait.Visible = False
        '
        'lblTime
        '
        Me.lblTime.BackColor = System.Drawing.SystemColors.Control
        Me.lblTime.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTime.Location = New System.Drawing.Point(56, 271)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTime.Size = New System.Drawing.Size(32, 19)
        Me.lblTime.TabIndex = 44
        Me.lblTime.Text = "ms"
        Me.lblTime.Visible = False
        '
        'cmdPollResponsesP2K
        '
        Me.cmdPollResponsesP2K.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPollResponsesP2K.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPollResponsesP2K.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPollResponsesP2K.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPollResponsesP2K.Location = New System.Drawing.Point(2, 364)
        Me.cmdPollResponsesP2K.Name = "cmdPollResponsesP2K"
        Me.cmdPollResponsesP2K.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPollResponsesP2K.Size = New System.Drawing.Size(86, 73)
        Me.cmdPollResponsesP2K.TabIndex = 45
        Me.cmdPollResponsesP2K.Text = "Add Poll for unsolicited response before continue (P2K)"
        Me.cmdPollResponsesP2K.UseVisualStyleBackColor = False
        Me.cmdPollResponsesP2K.Visible = False
        '
        'cmdAddScriptFile
        '
        Me.cmdAddScriptFile.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAddScriptFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAddScriptFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAddScriptFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAddScriptFile.Location = New System.Drawing.Point(2, 523)
        Me.cmdAddScriptFile.Name = "cmdAddScriptFile"
        Me.cmdAddScriptFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAddScriptFile.Size = New System.Drawing.Size(86, 22)
        Me.cmdAddScriptFile.TabIndex = 46
        Me.cmdAddScriptFile.Text = "Add Script File"
        Me.cmdAddScriptFile.UseVisualStyleBackColor = False
        Me.cmdAddScriptFile.Visible = False
        '
        'chkAutoAddWaitBetweenCommands
        '
        Me.chkAutoAddWaitBetweenCommands.Location = New System.Drawing.Point(2, 300)
        Me.chkAutoAddWaitBetweenCommands.Name = "chkAutoAddWaitBetweenCommands"
        Me.chkAutoAddWaitBetweenCommands.Size = New System.Drawing.Size(80, 58)
        Me.chkAutoAddWaitBetweenCommands.TabIndex = 47
        Me.chkAutoAddWaitBetweenCommands.Text = "Auto Add Wait between all commands"
        Me.chkAutoAddWaitBetweenCommands.Visible = False
        '
        'PictureBoxRadioConnection
        '
        Me.PictureBoxRadioConnection.Location = New System.Drawing.Point(8, 113)
        Me.PictureBoxRadioConnection.Name = "PictureBoxRadioConnection"
        Me.PictureBoxRadioConnection.Size = New System.Drawing.Size(20, 20)
        Me.PictureBoxRadioConnection.TabIndex = 53
        Me.PictureBoxRadioConnection.TabStop = False
        '
        'ButtonAddPrompt
        '
        Me.ButtonAddPrompt.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAddPrompt.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAddPrompt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAddPrompt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAddPrompt.Location = New System.Drawing.Point(2, 551)
        Me.ButtonAddPrompt.Name = "ButtonAddPrompt"
        Me.ButtonAddPrompt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAddPrompt.Size = New System.Drawing.Size(86, 22)
        Me.ButtonAddPrompt.TabIndex = 55
        Me.ButtonAddPrompt.Text = "Add Prompt"
        Me.ButtonAddPrompt.UseVisualStyleBackColor = False
        Me.ButtonAddPrompt.Visible = False
        '
        'ButtonWaitForEnum
        '
        Me.ButtonWaitForEnum.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonWaitForEnum.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonWaitForEnum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWaitForEnum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonWaitForEnum.Location = New System.Drawing.Point(2, 579)
        Me.ButtonWaitForEnum.Name = "ButtonWaitForEnum"
        Me.ButtonWaitForEnum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonWaitForEnum.Size = New System.Drawing.Size(86, 22)
        Me.ButtonWaitForEnum.TabIndex = 56
        Me.ButtonWaitForEnum.Text = "Wait 4 Enum"
        Me.ButtonWaitForEnum.UseVisualStyleBackColor = False
        Me.ButtonWaitForEnum.Visible = False
        '
        'ButtonAddFlexFile
        '
        Me.ButtonAddFlexFile.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAddFlexFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAddFlexFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAddFlexFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAddFlexFile.Location = New System.Drawing.Point(2, 607)
        Me.ButtonAddFlexFile.Name = "ButtonAddFlexFile"
        Me.ButtonAddFlexFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAddFlexFile.Size = New System.Drawing.Size(86, 22)
        Me.ButtonAddFlexFile.TabIndex = 57
        Me.ButtonAddFlexFile.Text = "Add Flex File"
        Me.ButtonAddFlexFile.UseVisualStyleBackColor = False
        Me.ButtonAddFlexFile.Visible = False
        '
        'ButtonAddFlashFile
        '
        Me.ButtonAddFlashFile.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAddFlashFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAddFlashFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAddFlashFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAddFlashFile.Location = New System.Drawing.Point(2, 635)
        Me.ButtonAddFlashFile.Name = "ButtonAddFlashFile"
        Me.ButtonAddFlashFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAddFlashFile.Size = New System.Drawing.Size(86, 22)
        Me.ButtonAddFlashFile.TabIndex = 58
        Me.ButtonAddFlashFile.Text = "Add Flash File"
        Me.ButtonAddFlashFile.UseVisualStyleBackColor = False
        Me.ButtonAddFlashFile.Visible = False
        '
        'NumericUpDownDeviceNumber
        '
        Me.NumericUpDownDeviceNumber.Location = New System.Drawing.Point(33, 114)
        Me.NumericUpDownDeviceNumber.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownDeviceNumber.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownDeviceNumber.Name = "NumericUpDownDeviceNumber"
        Me.NumericUpDownDeviceNumber.Size = New System.Drawing.Size(43, 20)
        Me.NumericUpDownDeviceNumber.TabIndex = 59
        Me.NumericUpDownDeviceNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownDeviceNumber.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cmdPollResponsesQC
        '
        Me.cmdPollResponsesQC.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPollResponsesQC.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPollResponsesQC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPollResponsesQC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPollResponsesQC.Location = New System.Drawing.Point(2, 443)
        Me.cmdPollResponsesQC.Name = "cmdPollResponsesQC"
        Me.cmdPollResponsesQC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPollResponsesQC.Size = New System.Drawing.Size(86, 73)
        Me.cmdPollResponsesQC.TabIndex = 60
        Me.cmdPollResponsesQC.Text = "Add Poll for unsolicited response before continue (QC)"
        Me.cmdPollResponsesQC.UseVisualStyleBackColor = False
        Me.cmdPollResponsesQC.Visible = False
        '
        'FormCustomButtons
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(116, 698)
        Me.Controls.Add(Me.cmdPollResponsesQC)
        Me.Controls.Add(Me.NumericUpDownDeviceNumber)
        Me.Controls.Add(Me.ButtonAddFlashFile)
        Me.Controls.Add(Me.ButtonAddFlexFile)
        Me.Controls.Add(Me.ButtonWaitForEnum)
        Me.Controls.Add(Me.ButtonAddPrompt)
        Me.Controls.Add(Me.PictureBoxRadioConnection)
        Me.Controls.Add(Me.chkAutoAddWaitBetweenCommands)
        Me.Controls.Add(Me.cmdAddScriptFile)
        Me.Controls.Add(Me.cmdPollResponsesP2K)
        Me.Controls.Add(Me.cmdAddWait)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdSaveScript)
        Me.Controls.Add(Me.cmdNewScript)
        Me.Controls.Add(Me.cmdSetupCustomButtons)
        Me.Controls.Add(Me.txtAddWait)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.imgRCLogo)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(920, 652)
        Me.Name = "FormCustomButtons"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form1"
        CType(Me.imgRCLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxRadioConnection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownDeviceNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
