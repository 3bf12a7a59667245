<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCDMA1X_P2K6
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents GroupBoxBatch As System.Windows.Forms.GroupBox
    Friend WithEvents LabelBatchInputData As System.Windows.Forms.Label
    Friend WithEvents TextBoxBatchInputData As System.Windows.Forms.TextBox
    Friend WithEvents LabelBatchReturnData As System.Windows.Forms.Label
    Friend WithEvents TextBoxBatchReturnData As System.Windows.Forms.TextBox
    Friend WithEvents ButtonBatch As System.Windows.Forms.Button
    Friend WithEvents LabelBatchRepeatCount As System.Windows.Forms.Label
    Friend WithEvents TextBoxBatchRepeatCount As System.Windows.Forms.TextBox
    Friend WithEvents LabelBatchData As System.Windows.Forms.Label
    Friend WithEvents ComboBoxBatchLogging As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxBatchData As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxBatchAction As System.Windows.Forms.ComboBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBoxBatch = New System.Windows.Forms.GroupBox
        Me.LabelBatchInputData = New System.Windows.Forms.Label
        Me.TextBoxBatchInputData = New System.Windows.Forms.TextBox
        Me.LabelBatchReturnData = New System.Windows.Forms.Label
        Me.TextBoxBatchReturnData = New System.Windows.Forms.TextBox
        Me.ButtonBatch = New System.Windows.Forms.Button
        Me.LabelBatchRepeatCount = New System.Windows.Forms.Label
        Me.TextBoxBatchRepeatCount = New System.Windows.Forms.TextBox
        Me.LabelBatchData = New System.Windows.Forms.Label
        Me.ComboBoxBatchLogging = New System.Windows.Forms.ComboBox
        Me.TextBoxBatchData = New System.Windows.Forms.TextBox
        Me.ComboBoxBatchAction = New System.Windows.Forms.ComboBox
        Me.GroupBoxBatch.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxBatch
        '
        Me.GroupBoxBatch.Controls.Add(Me.LabelBatchInputData)
        Me.GroupBoxBatch.Controls.Add(Me.TextBoxBatchInputData)
        Me.GroupBoxBatch.Controls.Add(Me.LabelBatchReturnData)
        Me.GroupBoxBatch.Controls.Add(Me.TextBoxBatchReturnData)
        Me.GroupBoxBatch.Controls.Add(Me.ButtonBatch)
        Me.GroupBoxBatch.Controls.Add(Me.LabelBatchRepeatCount)
        Me.GroupBoxBatch.Controls.Add(Me.TextBoxBatchRepeatCount)
        Me.GroupBoxBatch.Controls.Add(Me.LabelBatchData)
        Me.GroupBoxBatch.Controls.Add(Me.ComboBoxBatchLogging)
        Me.GroupBoxBatch.Controls.Add(Me.TextBoxBatchData)
        Me.GroupBoxBatch.Controls.Add(Me.ComboBoxBatchAction)
        Me.GroupBoxBatch.Location = New System.Drawing.Point(2, 2)
        Me.GroupBoxBatch.Name = "GroupBoxBatch"
        Me.GroupBoxBatch.Size = New System.Drawing.Size(400, 144)
        Me.GroupBoxBatch.TabIndex = 70
        Me.GroupBoxBatch.TabStop = False
        Me.GroupBoxBatch.Text = "BATCH"
        '
        'LabelBatchInputData
        '
        Me.LabelBatchInputData.Location = New System.Drawing.Point(232, 9)
        Me.LabelBatchInputData.Name = "LabelBatchInputData"
        Me.LabelBatchInputData.Size = New System.Drawing.Size(136, 16)
        Me.LabelBatchInputData.TabIndex = 15
        Me.LabelBatchInputData.Text = "Input Data:"
        '
        'TextBoxBatchInputData
        '
        Me.TextBoxBatchInputData.Location = New System.Drawing.Point(232, 24)
        Me.TextBoxBatchInputData.Multiline = True
        Me.TextBoxBatchInputData.Name = "TextBoxBatchInputData"
        Me.TextBoxBatchInputData.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxBatchInputData.Size = New System.Drawing.Size(136, 32)
        Me.TextBoxBatchInputData.TabIndex = 14
        '
        'LabelBatchReturnData
        '
        Me.LabelBatchReturnData.Enabled = False
        Me.LabelBatchReturnData.Location = New System.Drawing.Point(232, 81)
        Me.LabelBatchReturnData.Name = "LabelBatchReturnData"
        Me.LabelBatchReturnData.Size = New System.Drawing.Size(136, 16)
        Me.LabelBatchReturnData.TabIndex = 13
        Me.LabelBatchReturnData.Text = "Return Data:"
        '
        'TextBoxBatchReturnData
        '
        Me.TextBoxBatchReturnData.Enabled = False
        Me.TextBoxBatchReturnData.Location = New System.Drawing.Point(232, 96)
        Me.TextBoxBatchReturnData.Multiline = True
        Me.TextBoxBatchReturnData.Name = "TextBoxBatchReturnData"
        Me.TextBoxBatchReturnData.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxBatchReturnData.Size = New System.Drawing.Size(136, 41)
        Me.TextBoxBatchReturnData.TabIndex = 12
        '
        'ButtonBatch
        '
        Me.ButtonBatch.Location = New System.Drawing.Point(258, 61)
        Me.ButtonBatch.Name = "ButtonBatch"
        Me.ButtonBatch.Size = New System.Drawing.Size(75, 20)
        Me.ButtonBatch.TabIndex = 11
        Me.ButtonBatch.Text = "Execute"
        '
        'LabelBatchRepeatCount
        '
        Me.LabelBatchRepeatCount.Enabled = False
        Me.LabelBatchRepeatCount.Location = New System.Drawing.Point(32, 72)
        Me.LabelBatchRepeatCount.Name = "LabelBatchRepeatCount"
        Me.LabelBatchRepeatCount.Size = New System.Drawing.Size(80, 16)
        Me.LabelBatchRepeatCount.TabIndex = 5
        Me.LabelBatchRepeatCount.Text = "Repeat Count:"
        '
        'TextBoxBatchRepeatCount
        '
        Me.TextBoxBatchRepeatCount.Enabled = False
        Me.TextBoxBatchRepeatCount.Location = New System.Drawing.Point(112, 72)
        Me.TextBoxBatchRepeatCount.Name = "TextBoxBatchRepeatCount"
        Me.TextBoxBatchRepeatCount.Size = New System.Drawing.Size(32, 20)
        Me.TextBoxBatchRepeatCount.TabIndex = 4
        Me.TextBoxBatchRepeatCount.Text = "1"
        Me.TextBoxBatchRepeatCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelBatchData
        '
        Me.LabelBatchData.Enabled = False
        Me.LabelBatchData.Location = New System.Drawing.Point(8, 96)
        Me.LabelBatchData.Name = "LabelBatchData"
        Me.LabelBatchData.Size = New System.Drawing.Size(176, 16)
        Me.LabelBatchData.TabIndex = 3
        Me.LabelBatchData.Text = "Path and Filename:"
        '
        'ComboBoxBatchLogging
        '
        Me.ComboBoxBatchLogging.Enabled = False
        Me.ComboBoxBatchLogging.Items.AddRange(New Object() {"0000 - No Logging", "0001 - Log Responses", "0002 - Log Errors", "0004 - Log Commands"})
        Me.ComboBoxBatchLogging.Location = New System.Drawing.Point(8, 48)
        Me.ComboBoxBatchLogging.Name = "ComboBoxBatchLogging"
        Me.ComboBoxBatchLogging.Size = New System.Drawing.Size(184, 21)
        Me.ComboBoxBatchLogging.TabIndex = 2
        Me.ComboBoxBatchLogging.Text = "Select Logging"
        '
        'TextBoxBatchData
        '
        Me.TextBoxBatchData.Enabled = False
        Me.TextBoxBatchData.Location = New System.Drawing.Point(8, 112)
        Me.TextBoxBatchData.Name = "TextBoxBatchData"
        Me.TextBoxBatchData.Size = New System.Drawing.Size(184, 20)
        Me.TextBoxBatchData.TabIndex = 1
        '
        'ComboBoxBatchAction
        '
        Me.ComboBoxBatchAction.Items.AddRange(New Object() {"0000 - Start Batch File", "0001 - Stop Current Batch", "0002 - Get Current Batch State", "0003 - Set for Auto Run", "0004 - Clear Auto Run File ", "0005 - Execute Auto Run"})
        Me.ComboBoxBatchAction.Location = New System.Drawing.Point(8, 16)
        Me.ComboBoxBatchAction.Name = "ComboBoxBatchAction"
        Me.ComboBoxBatchAction.Size = New System.Drawing.Size(184, 21)
        Me.ComboBoxBatchAction.TabIndex = 0
        Me.ComboBoxBatchAction.Text = "Select Action"
        '
        'FormCDMA1X_P2K6
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(905, 476)
        Me.Controls.Add(Me.GroupBoxBatch)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormCDMA1X_P2K6"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "FormCDMA1X_P2K6"
        Me.GroupBoxBatch.ResumeLayout(False)
        Me.GroupBoxBatch.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
