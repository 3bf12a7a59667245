Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.DataGridPhoneBook = New System.Windows.Forms.DataGrid
        Me.prgPhoneBook = New System.Windows.Forms.ProgressBar
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.optPhoneBookPhone = New System.Windows.Forms.RadioButton
        Me.optPhoneBookSIM = New System.Windows.Forms.RadioButton
        Me.frmPhoneBookWriteType = New System.Windows.Forms.GroupBox
        Me.optWriteBlankEntries = New System.Windows.Forms.RadioButton
        Me.optSkipBlankEntries = New System.Windows.Forms.RadioButton
        Me.frmNVMAction = New System.Windows.Forms.GroupBox
        Me.ButtonExporttoNextestFile = New System.Windows.Forms.Button
        Me.cmdPhoneBookSave = New System.Windows.Forms.Button
        Me.cmdPhoneBookOpen = New System.Windows.Forms.Button
        Me.cmdPhoneBookWrite = New System.Windows.Forms.Button
        Me.cmdPhoneBookRead = New System.Windows.Forms.Button
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.txtStatus = New System.Windows.Forms.RichTextBox
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.LabelWarning = New System.Windows.Forms.Label
        Me.LabelModel = New System.Windows.Forms.Label
        Me.TextBoxEnhancedPhonebook = New System.Windows.Forms.TextBox
        Me.TextBoxModel = New System.Windows.Forms.TextBox
        Me.LabelPB_Type = New System.Windows.Forms.Label
        Me.optStatusSingleEntry = New System.Windows.Forms.RadioButton
        Me.optStatusMultipleEntry = New System.Windows.Forms.RadioButton
        Me.cmdSaveHistory = New System.Windows.Forms.Button
        Me.cmdClearStatus = New System.Windows.Forms.Button
        Me.chkDisableResults = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ButtonErasePhonebook = New System.Windows.Forms.Button
        Me.ButtonStop = New System.Windows.Forms.Button
        CType(Me.DataGridPhoneBook, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame1.SuspendLayout()
        Me.frmPhoneBookWriteType.SuspendLayout()
        Me.frmNVMAction.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridPhoneBook
        '
        Me.DataGridPhoneBook.AllowSorting = False
        Me.DataGridPhoneBook.DataMember = ""
        Me.DataGridPhoneBook.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridPhoneBook.Location = New System.Drawing.Point(3, 131)
        Me.DataGridPhoneBook.Name = "DataGridPhoneBook"
        Me.DataGridPhoneBook.PreferredRowHeight = 20
        Me.DataGridPhoneBook.Size = New System.Drawing.Size(867, 425)
        Me.DataGridPhoneBook.TabIndex = 17
        '
        'prgPhoneBook
        '
        Me.prgPhoneBook.Location = New System.Drawing.Point(3, 109)
        Me.prgPhoneBook.Name = "prgPhoneBook"
        Me.prgPhoneBook.Size = New System.Drawing.Size(501, 16)
        Me.prgPhoneBook.TabIndex = 16
        Me.prgPhoneBook.Visible = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.optPhoneBookPhone)
        Me.Frame1.Controls.Add(Me.optPhoneBookSIM)
        Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(384, 5)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(66, 49)
        Me.Frame1.TabIndex = 15
        Me.Frame1.TabStop = False
        '
        'optPhoneBookPhone
        '
        Me.optPhoneBookPhone.BackColor = System.Drawing.SystemColors.Control
        Me.optPhoneBookPhone.Checked = True
        Me.optPhoneBookPhone.Cursor = System.Windows.Forms.Cursors.Default
        Me.optPhoneBookPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPhoneBookPhone.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPhoneBookPhone.Location = New System.Drawing.Point(7, 12)
        Me.optPhoneBookPhone.Name = "optPhoneBookPhone"
        Me.optPhoneBookPhone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optPhoneBookPhone.Size = New System.Drawing.Size(57, 17)
        Me.optPhoneBookPhone.TabIndex = 12
        Me.optPhoneBookPhone.TabStop = True
        Me.optPhoneBookPhone.Text = "Phone"
        Me.optPhoneBookPhone.UseVisualStyleBackColor = False
        '
        'optPhoneBookSIM
        '
        Me.optPhoneBookSIM.BackColor = System.Drawing.SystemColors.Control
        Me.optPhoneBookSIM.Cursor = System.Windows.Forms.Cursors.Default
        Me.optPhoneBookSIM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPhoneBookSIM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPhoneBookSIM.Location = New System.Drawing.Point(7, 28)
        Me.optPhoneBookSIM.Name = "optPhoneBookSIM"
        Me.optPhoneBookSIM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optPhoneBookSIM.Size = New System.Drawing.Size(57, 17)
        Me.optPhoneBookSIM.TabIndex = 11
        Me.optPhoneBookSIM.TabStop = True
        Me.optPhoneBookSIM.Text = "SIM"
        Me.optPhoneBookSIM.UseVisualStyleBackColor = False
        '
        'frmPhoneBookWriteType
        '
        Me.frmPhoneBookWriteType.BackColor = System.Drawing.SystemColors.Control
        Me.frmPhoneBookWriteType.Controls.Add(Me.optWriteBlankEntries)
        Me.frmPhoneBookWriteType.Controls.Add(Me.optSkipBlankEntries)
        Me.frmPhoneBookWriteType.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmPhoneBookWriteType.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmPhoneBookWriteType.Location = New System.Drawing.Point(232, 5)
        Me.frmPhoneBookWriteType.Name = "frmPhoneBookWriteType"
        Me.frmPhoneBookWriteType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmPhoneBookWriteType.Size = New System.Drawing.Size(155, 49)
        Me.frmPhoneBookWriteType.TabIndex = 14
        Me.frmPhoneBookWriteType.TabStop = False
        '
        'optWriteBlankEntries
        '
        Me.optWriteBlankEntries.BackColor = System.Drawing.SystemColors.Control
        Me.optWriteBlankEntries.Cursor = System.Windows.Forms.Cursors.Default
        Me.optWriteBlankEntries.Enabled = False
        Me.optWriteBlankEntries.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optWriteBlankEntries.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optWriteBlankEntries.Location = New System.Drawing.Point(7, 28)
        Me.optWriteBlankEntries.Name = "optWriteBlankEntries"
        Me.optWriteBlankEntries.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optWriteBlankEntries.Size = New System.Drawing.Size(129, 17)
        Me.optWriteBlankEntries.TabIndex = 9
        Me.optWriteBlankEntries.TabStop = True
        Me.optWriteBlankEntries.Text = "Write all AS IS"
        Me.optWriteBlankEntries.UseVisualStyleBackColor = False
        '
        'optSkipBlankEntries
        '
        Me.optSkipBlankEntries.BackColor = System.Drawing.SystemColors.Control
        Me.optSkipBlankEntries.Checked = True
        Me.optSkipBlankEntries.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSkipBlankEntries.Enabled = False
        Me.optSkipBlankEntries.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSkipBlankEntries.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSkipBlankEntries.Location = New System.Drawing.Point(7, 12)
        Me.optSkipBlankEntries.Name = "optSkipBlankEntries"
        Me.optSkipBlankEntries.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSkipBlankEntries.Size = New System.Drawing.Size(145, 17)
        Me.optSkipBlankEntries.TabIndex = 8
        Me.optSkipBlankEntries.TabStop = True
        Me.optSkipBlankEntries.Text = "Skip Writing Blank Entries"
        Me.optSkipBlankEntries.UseVisualStyleBackColor = False
        '
        'frmNVMAction
        '
        Me.frmNVMAction.BackColor = System.Drawing.SystemColors.Control
        Me.frmNVMAction.Controls.Add(Me.ButtonStop)
        Me.frmNVMAction.Controls.Add(Me.ButtonErasePhonebook)
        Me.frmNVMAction.Controls.Add(Me.ButtonExporttoNextestFile)
        Me.frmNVMAction.Controls.Add(Me.cmdPhoneBookSave)
        Me.frmNVMAction.Controls.Add(Me.cmdPhoneBookOpen)
        Me.frmNVMAction.Controls.Add(Me.cmdPhoneBookWrite)
        Me.frmNVMAction.Controls.Add(Me.cmdPhoneBookRead)
        Me.frmNVMAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmNVMAction.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmNVMAction.Location = New System.Drawing.Point(3, 0)
        Me.frmNVMAction.Name = "frmNVMAction"
        Me.frmNVMAction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmNVMAction.Size = New System.Drawing.Size(225, 103)
        Me.frmNVMAction.TabIndex = 13
        Me.frmNVMAction.TabStop = False
        Me.frmNVMAction.Text = "Action"
        '
        'ButtonExporttoNextestFile
        '
        Me.ButtonExporttoNextestFile.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonExporttoNextestFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonExporttoNextestFile.Enabled = False
        Me.ButtonExporttoNextestFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonExporttoNextestFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonExporttoNextestFile.Location = New System.Drawing.Point(128, 8)
        Me.ButtonExporttoNextestFile.Name = "ButtonExporttoNextestFile"
        Me.ButtonExporttoNextestFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonExporttoNextestFile.Size = New System.Drawing.Size(88, 35)
        Me.ButtonExporttoNextestFile.TabIndex = 5
        Me.ButtonExporttoNextestFile.Text = "Export to " & _
            "Nextest File"
        Me.ButtonExporttoNextestFile.UseVisualStyleBackColor = False
        '
        'cmdPhoneBookSave
        '
        Me.cmdPhoneBookSave.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPhoneBookSave.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPhoneBookSave.Enabled = False
        Me.cmdPhoneBookSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPhoneBookSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPhoneBookSave.Location = New System.Drawing.Point(64, 38)
        Me.cmdPhoneBookSave.Name = "cmdPhoneBookSave"
        Me.cmdPhoneBookSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPhoneBookSave.Size = New System.Drawing.Size(57, 25)
        Me.cmdPhoneBookSave.TabIndex = 2
        Me.cmdPhoneBookSave.Text = "Save"
        Me.cmdPhoneBookSave.UseVisualStyleBackColor = False
        '
        'cmdPhoneBookOpen
        '
        Me.cmdPhoneBookOpen.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPhoneBookOpen.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPhoneBookOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPhoneBookOpen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPhoneBookOpen.Location = New System.Drawing.Point(64, 14)
        Me.cmdPhoneBookOpen.Name = "cmdPhoneBookOpen"
        Me.cmdPhoneBookOpen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPhoneBookOpen.Size = New System.Drawing.Size(57, 25)
        Me.cmdPhoneBookOpen.TabIndex = 1
        Me.cmdPhoneBookOpen.Text = "Open"
        Me.cmdPhoneBookOpen.UseVisualStyleBackColor = False
        '
        'cmdPhoneBookWrite
        '
        Me.cmdPhoneBookWrite.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPhoneBookWrite.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPhoneBookWrite.Enabled = False
        Me.cmdPhoneBookWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPhoneBookWrite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPhoneBookWrite.Location = New System.Drawing.Point(8, 38)
        Me.cmdPhoneBookWrite.Name = "cmdPhoneBookWrite"
        Me.cmdPhoneBookWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPhoneBookWrite.Size = New System.Drawing.Size(57, 25)
        Me.cmdPhoneBookWrite.TabIndex = 3
        Me.cmdPhoneBookWrite.Text = "Write"
        Me.cmdPhoneBookWrite.UseVisualStyleBackColor = False
        '
        'cmdPhoneBookRead
        '
        Me.cmdPhoneBookRead.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPhoneBookRead.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPhoneBookRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPhoneBookRead.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPhoneBookRead.Location = New System.Drawing.Point(8, 14)
        Me.cmdPhoneBookRead.Name = "cmdPhoneBookRead"
        Me.cmdPhoneBookRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPhoneBookRead.Size = New System.Drawing.Size(57, 25)
        Me.cmdPhoneBookRead.TabIndex = 4
        Me.cmdPhoneBookRead.Text = "Read"
        Me.cmdPhoneBookRead.UseVisualStyleBackColor = False
        '
        'txtStatus
        '
        Me.txtStatus.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatus.Location = New System.Drawing.Point(456, 0)
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Size = New System.Drawing.Size(416, 80)
        Me.txtStatus.TabIndex = 51
        Me.txtStatus.Text = ""
        '
        'LabelWarning
        '
        Me.LabelWarning.Location = New System.Drawing.Point(8, 559)
        Me.LabelWarning.Name = "LabelWarning"
        Me.LabelWarning.Size = New System.Drawing.Size(864, 35)
        Me.LabelWarning.TabIndex = 52
        Me.LabelWarning.Text = resources.GetString("LabelWarning.Text")
        '
        'LabelModel
        '
        Me.LabelModel.Location = New System.Drawing.Point(379, 83)
        Me.LabelModel.Name = "LabelModel"
        Me.LabelModel.Size = New System.Drawing.Size(42, 18)
        Me.LabelModel.TabIndex = 58
        Me.LabelModel.Text = "Model"
        Me.LabelModel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBoxEnhancedPhonebook
        '
        Me.TextBoxEnhancedPhonebook.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TextBoxEnhancedPhonebook.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEnhancedPhonebook.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBoxEnhancedPhonebook.Location = New System.Drawing.Point(422, 81)
        Me.TextBoxEnhancedPhonebook.Name = "TextBoxEnhancedPhonebook"
        Me.TextBoxEnhancedPhonebook.ReadOnly = True
        Me.TextBoxEnhancedPhonebook.Size = New System.Drawing.Size(140, 20)
        Me.TextBoxEnhancedPhonebook.TabIndex = 62
        Me.TextBoxEnhancedPhonebook.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxModel
        '
        Me.TextBoxModel.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TextBoxModel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxModel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBoxModel.Location = New System.Drawing.Point(235, 81)
        Me.TextBoxModel.Name = "TextBoxModel"
        Me.TextBoxModel.ReadOnly = True
        Me.TextBoxModel.Size = New System.Drawing.Size(140, 20)
        Me.TextBoxModel.TabIndex = 62
        Me.TextBoxModel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelPB_Type
        '
        Me.LabelPB_Type.Location = New System.Drawing.Point(566, 83)
        Me.LabelPB_Type.Name = "LabelPB_Type"
        Me.LabelPB_Type.Size = New System.Drawing.Size(52, 18)
        Me.LabelPB_Type.TabIndex = 58
        Me.LabelPB_Type.Text = "PB Type"
        Me.LabelPB_Type.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'optStatusSingleEntry
        '
        Me.optStatusSingleEntry.BackColor = System.Drawing.SystemColors.Control
        Me.optStatusSingleEntry.Checked = True
        Me.optStatusSingleEntry.Cursor = System.Windows.Forms.Cursors.Default
        Me.optStatusSingleEntry.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optStatusSingleEntry.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optStatusSingleEntry.Location = New System.Drawing.Point(730, 106)
        Me.optStatusSingleEntry.Name = "optStatusSingleEntry"
        Me.optStatusSingleEntry.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optStatusSingleEntry.Size = New System.Drawing.Size(56, 18)
        Me.optStatusSingleEntry.TabIndex = 64
        Me.optStatusSingleEntry.TabStop = True
        Me.optStatusSingleEntry.Text = "Single "
        Me.optStatusSingleEntry.UseVisualStyleBackColor = False
        '
        'optStatusMultipleEntry
        '
        Me.optStatusMultipleEntry.BackColor = System.Drawing.SystemColors.Control
        Me.optStatusMultipleEntry.Cursor = System.Windows.Forms.Cursors.Default
        Me.optStatusMultipleEntry.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optStatusMultipleEntry.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optStatusMultipleEntry.Location = New System.Drawing.Point(786, 106)
        Me.optStatusMultipleEntry.Name = "optStatusMultipleEntry"
        Me.optStatusMultipleEntry.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optStatusMultipleEntry.Size = New System.Drawing.Size(84, 18)
        Me.optStatusMultipleEntry.TabIndex = 63
        Me.optStatusMultipleEntry.TabStop = True
        Me.optStatusMultipleEntry.Text = "Keep History"
        Me.optStatusMultipleEntry.UseVisualStyleBackColor = False
        '
        'cmdSaveHistory
        '
        Me.cmdSaveHistory.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSaveHistory.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSaveHistory.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSaveHistory.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSaveHistory.Location = New System.Drawing.Point(797, 82)
        Me.cmdSaveHistory.Name = "cmdSaveHistory"
        Me.cmdSaveHistory.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSaveHistory.Size = New System.Drawing.Size(74, 19)
        Me.cmdSaveHistory.TabIndex = 66
        Me.cmdSaveHistory.Text = "Save to File "
        Me.cmdSaveHistory.UseVisualStyleBackColor = False
        '
        'cmdClearStatus
        '
        Me.cmdClearStatus.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClearStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClearStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClearStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClearStatus.Location = New System.Drawing.Point(717, 82)
        Me.cmdClearStatus.Name = "cmdClearStatus"
        Me.cmdClearStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClearStatus.Size = New System.Drawing.Size(74, 19)
        Me.cmdClearStatus.TabIndex = 65
        Me.cmdClearStatus.Text = "Clear Status"
        Me.cmdClearStatus.UseVisualStyleBackColor = False
        '
        'chkDisableResults
        '
        Me.chkDisableResults.BackColor = System.Drawing.SystemColors.Control
        Me.chkDisableResults.Checked = True
        Me.chkDisableResults.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDisableResults.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisableResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableResults.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDisableResults.Location = New System.Drawing.Point(233, 60)
        Me.chkDisableResults.Name = "chkDisableResults"
        Me.chkDisableResults.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisableResults.Size = New System.Drawing.Size(218, 17)
        Me.chkDisableResults.TabIndex = 75
        Me.chkDisableResults.Text = "Disable Individual Command Display"
        Me.chkDisableResults.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(510, 109)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 76
        '
        'ButtonErasePhonebook
        '
        Me.ButtonErasePhonebook.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonErasePhonebook.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonErasePhonebook.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonErasePhonebook.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonErasePhonebook.Location = New System.Drawing.Point(128, 42)
        Me.ButtonErasePhonebook.Name = "ButtonErasePhonebook"
        Me.ButtonErasePhonebook.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonErasePhonebook.Size = New System.Drawing.Size(88, 35)
        Me.ButtonErasePhonebook.TabIndex = 6
        Me.ButtonErasePhonebook.Text = "Erase Phonebook"
        Me.ButtonErasePhonebook.UseVisualStyleBackColor = False
        '
        'ButtonStop
        '
        Me.ButtonStop.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonStop.Location = New System.Drawing.Point(8, 62)
        Me.ButtonStop.Name = "ButtonStop"
        Me.ButtonStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonStop.Size = New System.Drawing.Size(57, 25)
        Me.ButtonStop.TabIndex = 7
        Me.ButtonStop.Text = "Stop"
        Me.ButtonStop.UseVisualStyleBackColor = False
        '
        'FormMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(872, 603)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.chkDisableResults)
        Me.Controls.Add(Me.cmdSaveHistory)
        Me.Controls.Add(Me.cmdClearStatus)
        Me.Controls.Add(Me.optStatusSingleEntry)
        Me.Controls.Add(Me.optStatusMultipleEntry)
        Me.Controls.Add(Me.TextBoxModel)
        Me.Controls.Add(Me.TextBoxEnhancedPhonebook)
        Me.Controls.Add(Me.LabelPB_Type)
        Me.Controls.Add(Me.LabelModel)
        Me.Controls.Add(Me.LabelWarning)
        Me.Controls.Add(Me.txtStatus)
        Me.Controls.Add(Me.DataGridPhoneBook)
        Me.Controls.Add(Me.prgPhoneBook)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.frmPhoneBookWriteType)
        Me.Controls.Add(Me.frmNVMAction)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "FormMain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PhoneBook"
        CType(Me.DataGridPhoneBook, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame1.ResumeLayout(False)
        Me.frmPhoneBookWriteType.ResumeLayout(False)
        Me.frmNVMAction.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataGridPhoneBook As System.Windows.Forms.DataGrid
    Friend WithEvents prgPhoneBook As System.Windows.Forms.ProgressBar
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents optPhoneBookPhone As System.Windows.Forms.RadioButton
    Public WithEvents optPhoneBookSIM As System.Windows.Forms.RadioButton
    Public WithEvents frmPhoneBookWriteType As System.Windows.Forms.GroupBox
    Public WithEvents optWriteBlankEntries As System.Windows.Forms.RadioButton
    Public WithEvents optSkipBlankEntries As System.Windows.Forms.RadioButton
    Public WithEvents frmNVMAction As System.Windows.Forms.GroupBox
    Public WithEvents cmdPhoneBookOpen As System.Windows.Forms.Button
    Public WithEvents cmdPhoneBookSave As System.Windows.Forms.Button
    Public WithEvents cmdPhoneBookWrite As System.Windows.Forms.Button
    Public WithEvents cmdPhoneBookRead As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Public WithEvents txtStatus As System.Windows.Forms.RichTextBox
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents LabelWarning As System.Windows.Forms.Label
    Public WithEvents ButtonExporttoNextestFile As System.Windows.Forms.Button
    Friend WithEvents LabelModel As System.Windows.Forms.Label
    Friend WithEvents TextBoxEnhancedPhonebook As System.Windows.Forms.TextBox
    Friend WithEvents LabelPB_Type As System.Windows.Forms.Label
    Public WithEvents optStatusSingleEntry As System.Windows.Forms.RadioButton
    Public WithEvents optStatusMultipleEntry As System.Windows.Forms.RadioButton
    Public WithEvents cmdSaveHistory As System.Windows.Forms.Button
    Public WithEvents cmdClearStatus As System.Windows.Forms.Button
    Public WithEvents chkDisableResults As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents ButtonErasePhonebook As System.Windows.Forms.Button
    Public WithEvents ButtonStop As System.Windows.Forms.Button
    Friend WithEvents TextBoxModel As System.Windows.Forms.TextBox
End Class
