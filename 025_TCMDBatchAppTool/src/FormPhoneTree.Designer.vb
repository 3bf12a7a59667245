<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPhoneTree
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelPhoneFolders = New System.Windows.Forms.Label
        Me.TreeViewPhone = New System.Windows.Forms.TreeView
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.ButtonNewFolder = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'LabelPhoneFolders
        '
        Me.LabelPhoneFolders.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelPhoneFolders.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPhoneFolders.Location = New System.Drawing.Point(6, 7)
        Me.LabelPhoneFolders.Name = "LabelPhoneFolders"
        Me.LabelPhoneFolders.Size = New System.Drawing.Size(276, 20)
        Me.LabelPhoneFolders.TabIndex = 130
        Me.LabelPhoneFolders.Text = "Phone Directories"
        Me.LabelPhoneFolders.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TreeViewPhone
        '
        Me.TreeViewPhone.Location = New System.Drawing.Point(6, 25)
        Me.TreeViewPhone.Name = "TreeViewPhone"
        Me.TreeViewPhone.Size = New System.Drawing.Size(276, 251)
        Me.TreeViewPhone.TabIndex = 129
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(126, 282)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOK.TabIndex = 131
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Location = New System.Drawing.Point(207, 282)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(75, 23)
        Me.ButtonCancel.TabIndex = 131
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'ButtonNewFolder
        '
        Me.ButtonNewFolder.Enabled = False
        Me.ButtonNewFolder.Location = New System.Drawing.Point(12, 282)
        Me.ButtonNewFolder.Name = "ButtonNewFolder"
        Me.ButtonNewFolder.Size = New System.Drawing.Size(108, 23)
        Me.ButtonNewFolder.TabIndex = 131
        Me.ButtonNewFolder.Text = "Create New Folder"
        Me.ButtonNewFolder.UseVisualStyleBackColor = True
        '
        'FormPhoneTree
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(289, 308)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonNewFolder)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.LabelPhoneFolders)
        Me.Controls.Add(Me.TreeViewPhone)
        Me.Name = "FormPhoneTree"
        Me.Text = "Browse for Phone Folder"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelPhoneFolders As System.Windows.Forms.Label
    Friend WithEvents TreeViewPhone As System.Windows.Forms.TreeView
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonNewFolder As System.Windows.Forms.Button
End Class
