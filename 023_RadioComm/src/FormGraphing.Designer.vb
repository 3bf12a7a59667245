Partial Class FormGraphing
    Inherits System.Windows.Forms.Form

    Friend WithEvents Pego1 As Gigasoft.ProEssentials.Pego

#Region " Windows Form Designer generated code "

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Pego1 = New Gigasoft.ProEssentials.Pego()
        Me.SuspendLayout()
        '
        'Pego1
        '
        Me.Pego1.Location = New System.Drawing.Point(0, 0)
        Me.Pego1.Name = "Pego1"
        Me.Pego1.Size = New System.Drawing.Size(896, 520)
        Me.Pego1.TabIndex = 1
        Me.Pego1.Text = "Pego1"
        '
        'FormGraphing
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(896, 517)
        Me.Controls.Add(Me.Pego1)
        Me.Name = "FormGraphing"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Graphing Window"
        Me.ResumeLayout(False)

    End Sub

#End Region
End Class
