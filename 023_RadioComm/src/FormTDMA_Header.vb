' The TDMA family header (status window, mode combo), shaped like FormCDMA_Header.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Friend Class FormTDMA_Header
    Inherits System.Windows.Forms.Form

    Public WithEvents txtStatus As System.Windows.Forms.RichTextBox
    Public WithEvents optStatusSingleEntry As System.Windows.Forms.RadioButton
    Public WithEvents optStatusMultipleEntry As System.Windows.Forms.RadioButton
    Public WithEvents cmdClearStatus As System.Windows.Forms.Button
    Public WithEvents cmdSaveHistory As System.Windows.Forms.Button
    Public WithEvents cmdFindDevice As System.Windows.Forms.Button
    Public WithEvents ComboBoxMode As System.Windows.Forms.ComboBox
    Public WithEvents txtLoadSyn As System.Windows.Forms.TextBox
    Private Sub InitializeComponent()
        Me.txtStatus = New System.Windows.Forms.RichTextBox
        Me.optStatusSingleEntry = New System.Windows.Forms.RadioButton
        Me.optStatusMultipleEntry = New System.Windows.Forms.RadioButton
        Me.cmdClearStatus = New System.Windows.Forms.Button
        Me.cmdSaveHistory = New System.Windows.Forms.Button
        Me.cmdFindDevice = New System.Windows.Forms.Button
        Me.ComboBoxMode = New System.Windows.Forms.ComboBox
        Me.txtStatus.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStatus.Location = New System.Drawing.Point(336, 0)
        Me.txtStatus.Size = New System.Drawing.Size(576, 140)
        Me.optStatusSingleEntry.Text = "Single Entry"
        Me.optStatusSingleEntry.Checked = True
        Me.optStatusSingleEntry.Location = New System.Drawing.Point(8, 8)
        Me.optStatusSingleEntry.Size = New System.Drawing.Size(104, 20)
        Me.optStatusMultipleEntry.Text = "Multiple Entry"
        Me.optStatusMultipleEntry.Location = New System.Drawing.Point(8, 28)
        Me.optStatusMultipleEntry.Size = New System.Drawing.Size(104, 20)
        Me.cmdClearStatus.Text = "Clear Status"
        Me.cmdClearStatus.Location = New System.Drawing.Point(120, 8)
        Me.cmdClearStatus.Size = New System.Drawing.Size(96, 24)
        Me.cmdSaveHistory.Text = "Save History"
        Me.cmdSaveHistory.Location = New System.Drawing.Point(120, 36)
        Me.cmdSaveHistory.Size = New System.Drawing.Size(96, 24)
        Me.cmdFindDevice.Text = "Find USB Device"
        Me.cmdFindDevice.Location = New System.Drawing.Point(224, 8)
        Me.cmdFindDevice.Size = New System.Drawing.Size(104, 24)
        Me.ComboBoxMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMode.Items.AddRange(New Object() {"QC", "QC", "QC", "P2K", "P2K", "P2K", "P2K", "P2K RS232", "P2K"})
        Me.ComboBoxMode.Location = New System.Drawing.Point(224, 40)
        Me.ComboBoxMode.Size = New System.Drawing.Size(104, 21)
        Me.txtLoadSyn = New System.Windows.Forms.TextBox
        Me.txtLoadSyn.Location = New System.Drawing.Point(8, 64)
        Me.txtLoadSyn.Size = New System.Drawing.Size(104, 20)
        Me.ClientSize = New System.Drawing.Size(920, 145)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtStatus, Me.optStatusSingleEntry, Me.optStatusMultipleEntry, Me.cmdClearStatus, Me.cmdSaveHistory, Me.cmdFindDevice, Me.ComboBoxMode, Me.txtLoadSyn})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormTDMA_Header"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
    End Sub

    Private Sub cmdClearStatus_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClearStatus.Click
        'Clear the status window
        General.PrintStatus("CLEAR", 0)
    End Sub
    Private Sub cmdSaveHistory_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSaveHistory.Click
        'save history
        SaveDisplayToFileRTF(txtStatus, 3, "")
    End Sub
    Private Sub cmdFindDevice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFindDevice.Click
        'Find usb device
        FindDevice(False, Nothing)
    End Sub
End Class
