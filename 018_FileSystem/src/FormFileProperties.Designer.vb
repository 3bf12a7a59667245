<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormFileProperties
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBoxProtection As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxExecute As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxWrite As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxRead As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonOk As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormFileProperties))
        Me.GroupBoxProtection = New System.Windows.Forms.GroupBox
        Me.CheckBoxExecute = New System.Windows.Forms.CheckBox
        Me.CheckBoxWrite = New System.Windows.Forms.CheckBox
        Me.CheckBoxRead = New System.Windows.Forms.CheckBox
        Me.ButtonOk = New System.Windows.Forms.Button
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.GroupBoxProtection.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxProtection
        '
        Me.GroupBoxProtection.Controls.Add(Me.CheckBoxExecute)
        Me.GroupBoxProtection.Controls.Add(Me.CheckBoxWrite)
        Me.GroupBoxProtection.Controls.Add(Me.CheckBoxRead)
        Me.GroupBoxProtection.Location = New System.Drawing.Point(8, 8)
        Me.GroupBoxProtection.Name = "GroupBoxProtection"
        Me.GroupBoxProtection.Size = New System.Drawing.Size(248, 64)
        Me.GroupBoxProtection.TabIndex = 0
        Me.GroupBoxProtection.TabStop = False
        Me.GroupBoxProtection.Text = "Protection"
        '
        'CheckBoxExecute
        '
        Me.CheckBoxExecute.Location = New System.Drawing.Point(168, 24)
        Me.CheckBoxExecute.Name = "CheckBoxExecute"
        Me.CheckBoxExecute.Size = New System.Drawing.Size(72, 32)
        Me.CheckBoxExecute.TabIndex = 2
        Me.CheckBoxExecute.Text = "Execute"
        '
        'CheckBoxWrite
        '
        Me.CheckBoxWrite.Location = New System.Drawing.Point(88, 24)
        Me.CheckBoxWrite.Name = "CheckBoxWrite"
        Me.CheckBoxWrite.Size = New System.Drawing.Size(72, 32)
        Me.CheckBoxWrite.TabIndex = 1
        Me.CheckBoxWrite.Text = "Write"
        '
        'CheckBoxRead
        '
        Me.CheckBoxRead.Location = New System.Drawing.Point(8, 24)
        Me.CheckBoxRead.Name = "CheckBoxRead"
        Me.CheckBoxRead.Size = New System.Drawing.Size(72, 32)
        Me.CheckBoxRead.TabIndex = 0
        Me.CheckBoxRead.Text = "Read"
        '
        'ButtonOk
        '
        Me.ButtonOk.Location = New System.Drawing.Point(8, 88)
        Me.ButtonOk.Name = "ButtonOk"
        Me.ButtonOk.Size = New System.Drawing.Size(120, 23)
        Me.ButtonOk.TabIndex = 1
        Me.ButtonOk.Text = "Ok"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Location = New System.Drawing.Point(136, 88)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(120, 23)
        Me.ButtonCancel.TabIndex = 2
        Me.ButtonCancel.Text = "Cancel"
        '
        'FormFileProperties
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(264, 117)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonOk)
        Me.Controls.Add(Me.GroupBoxProtection)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormFileProperties"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormFileProperties"
        Me.GroupBoxProtection.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
