' Written for this build: the part shipped without its FormMain. Holds only the controls that
' ClassTorlalioInterface and ModuleGeneral use (status box and the three method buttons).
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

    Public WithEvents txtStatus As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBoxMethod As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonLJMethod As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonAndroidMethodFFFFMask As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonAndroidMethodLookupTableMask As System.Windows.Forms.RadioButton

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.txtStatus = New System.Windows.Forms.RichTextBox
        Me.GroupBoxMethod = New System.Windows.Forms.GroupBox
        Me.RadioButtonLJMethod = New System.Windows.Forms.RadioButton
        Me.RadioButtonAndroidMethodFFFFMask = New System.Windows.Forms.RadioButton
        Me.RadioButtonAndroidMethodLookupTableMask = New System.Windows.Forms.RadioButton
        Me.GroupBoxMethod.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxMethod
        '
        Me.GroupBoxMethod.Controls.Add(Me.RadioButtonLJMethod)
        Me.GroupBoxMethod.Controls.Add(Me.RadioButtonAndroidMethodFFFFMask)
        Me.GroupBoxMethod.Controls.Add(Me.RadioButtonAndroidMethodLookupTableMask)
        Me.GroupBoxMethod.Location = New System.Drawing.Point(8, 8)
        Me.GroupBoxMethod.Name = "GroupBoxMethod"
        Me.GroupBoxMethod.Size = New System.Drawing.Size(336, 96)
        Me.GroupBoxMethod.TabIndex = 0
        Me.GroupBoxMethod.TabStop = False
        Me.GroupBoxMethod.Text = "Register Access Method"
        '
        'RadioButtonLJMethod
        '
        Me.RadioButtonLJMethod.Checked = True
        Me.RadioButtonLJMethod.Location = New System.Drawing.Point(16, 20)
        Me.RadioButtonLJMethod.Name = "RadioButtonLJMethod"
        Me.RadioButtonLJMethod.Size = New System.Drawing.Size(304, 20)
        Me.RadioButtonLJMethod.TabIndex = 1
        Me.RadioButtonLJMethod.TabStop = True
        Me.RadioButtonLJMethod.Text = "LJ Method"
        '
        'RadioButtonAndroidMethodFFFFMask
        '
        Me.RadioButtonAndroidMethodFFFFMask.Location = New System.Drawing.Point(16, 44)
        Me.RadioButtonAndroidMethodFFFFMask.Name = "RadioButtonAndroidMethodFFFFMask"
        Me.RadioButtonAndroidMethodFFFFMask.Size = New System.Drawing.Size(304, 20)
        Me.RadioButtonAndroidMethodFFFFMask.TabIndex = 2
        Me.RadioButtonAndroidMethodFFFFMask.Text = "Android Method (FFFF Mask)"
        '
        'RadioButtonAndroidMethodLookupTableMask
        '
        Me.RadioButtonAndroidMethodLookupTableMask.Location = New System.Drawing.Point(16, 68)
        Me.RadioButtonAndroidMethodLookupTableMask.Name = "RadioButtonAndroidMethodLookupTableMask"
        Me.RadioButtonAndroidMethodLookupTableMask.Size = New System.Drawing.Size(304, 20)
        Me.RadioButtonAndroidMethodLookupTableMask.TabIndex = 3
        Me.RadioButtonAndroidMethodLookupTableMask.Text = "Android Method (Lookup Table Mask)"
        '
        'txtStatus
        '
        Me.txtStatus.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatus.Location = New System.Drawing.Point(8, 112)
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Size = New System.Drawing.Size(336, 96)
        Me.txtStatus.TabIndex = 4
        Me.txtStatus.Text = ""
        '
        'FormMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(352, 216)
        Me.Controls.Add(Me.GroupBoxMethod)
        Me.Controls.Add(Me.txtStatus)
        Me.MaximizeBox = False
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CPCAP Interface"
        Me.GroupBoxMethod.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
