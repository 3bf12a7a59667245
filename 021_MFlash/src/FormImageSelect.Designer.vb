<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormImageSelect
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

    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ComboBoxDevice1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxImage1 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonBrowse1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxImage2 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonBrowse2 As System.Windows.Forms.Button
    Friend WithEvents OpenFlashFileDialog As System.Windows.Forms.OpenFileDialog

    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormImageSelect))
        Me.ComboBoxDevice1 = New System.Windows.Forms.ComboBox
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ButtonBrowse1 = New System.Windows.Forms.Button
        Me.TextBoxImage1 = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TextBoxImage2 = New System.Windows.Forms.TextBox
        Me.ButtonBrowse2 = New System.Windows.Forms.Button
        Me.OpenFlashFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ComboBoxDevice1
        '
        Me.ComboBoxDevice1.Location = New System.Drawing.Point(440, 32)
        Me.ComboBoxDevice1.Name = "ComboBoxDevice1"
        Me.ComboBoxDevice1.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxDevice1.TabIndex = 0
        Me.ComboBoxDevice1.Text = "Flash File"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Location = New System.Drawing.Point(504, 304)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(80, 24)
        Me.ButtonCancel.TabIndex = 1
        Me.ButtonCancel.Text = "Cancel"
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(408, 304)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(80, 24)
        Me.ButtonOK.TabIndex = 1
        Me.ButtonOK.Text = "Ok"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ButtonBrowse1)
        Me.GroupBox1.Controls.Add(Me.TextBoxImage1)
        Me.GroupBox1.Controls.Add(Me.ComboBoxDevice1)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(568, 136)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Image 1"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(440, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Select Image 1"
        '
        'ButtonBrowse1
        '
        Me.ButtonBrowse1.Location = New System.Drawing.Point(464, 72)
        Me.ButtonBrowse1.Name = "ButtonBrowse1"
        Me.ButtonBrowse1.Size = New System.Drawing.Size(72, 24)
        Me.ButtonBrowse1.TabIndex = 2
        Me.ButtonBrowse1.Text = "Browse..."
        '
        'TextBoxImage1
        '
        Me.TextBoxImage1.Location = New System.Drawing.Point(8, 16)
        Me.TextBoxImage1.Multiline = True
        Me.TextBoxImage1.Name = "TextBoxImage1"
        Me.TextBoxImage1.Size = New System.Drawing.Size(424, 112)
        Me.TextBoxImage1.TabIndex = 1
        Me.TextBoxImage1.Text = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Controls.Add(Me.TextBoxImage2)
        Me.GroupBox2.Controls.Add(Me.ButtonBrowse2)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 160)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(568, 136)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Image 2"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(440, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Select Image 2"
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(440, 32)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(120, 21)
        Me.ComboBox1.TabIndex = 0
        Me.ComboBox1.Text = "Flash File"
        '
        'TextBoxImage2
        '
        Me.TextBoxImage2.Location = New System.Drawing.Point(8, 16)
        Me.TextBoxImage2.Multiline = True
        Me.TextBoxImage2.Name = "TextBoxImage2"
        Me.TextBoxImage2.Size = New System.Drawing.Size(424, 112)
        Me.TextBoxImage2.TabIndex = 4
        Me.TextBoxImage2.Text = ""
        '
        'ButtonBrowse2
        '
        Me.ButtonBrowse2.Location = New System.Drawing.Point(464, 72)
        Me.ButtonBrowse2.Name = "ButtonBrowse2"
        Me.ButtonBrowse2.Size = New System.Drawing.Size(72, 24)
        Me.ButtonBrowse2.TabIndex = 4
        Me.ButtonBrowse2.Text = "Browse..."
        '
        'FormImageSelect
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(600, 342)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonOK)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormImageSelect"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ImageSelect"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
