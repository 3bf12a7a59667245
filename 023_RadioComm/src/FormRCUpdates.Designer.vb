Option Strict Off
Option Explicit On 
Partial Class FormRCUpdates
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents lblRCUpdatesHeader As System.Windows.Forms.Label
	Friend WithEvents lblRCCurrentVersion As System.Windows.Forms.Label
	Friend WithEvents lblRCAvailableVersion As System.Windows.Forms.Label
    Friend WithEvents lblRCUpdateLink As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBoxRCPatchDetails As System.Windows.Forms.RichTextBox
	Friend WithEvents lblPatchDetails As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblRCUpdatesHeader = New System.Windows.Forms.Label()
        Me.lblRCCurrentVersion = New System.Windows.Forms.Label()
        Me.lblRCAvailableVersion = New System.Windows.Forms.Label()
        Me.lblRCUpdateLink = New System.Windows.Forms.LinkLabel()
        Me.RichTextBoxRCPatchDetails = New System.Windows.Forms.RichTextBox()
        Me.lblPatchDetails = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblRCUpdatesHeader
        '
        Me.lblRCUpdatesHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRCUpdatesHeader.Location = New System.Drawing.Point(32, 32)
        Me.lblRCUpdatesHeader.Name = "lblRCUpdatesHeader"
        Me.lblRCUpdatesHeader.Size = New System.Drawing.Size(680, 56)
        Me.lblRCUpdatesHeader.TabIndex = 0
        Me.lblRCUpdatesHeader.Text = "Set in code"
        Me.lblRCUpdatesHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRCCurrentVersion
        '
        Me.lblRCCurrentVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRCCurrentVersion.Location = New System.Drawing.Point(32, 88)
        Me.lblRCCurrentVersion.Name = "lblRCCurrentVersion"
        Me.lblRCCurrentVersion.Size = New System.Drawing.Size(680, 32)
        Me.lblRCCurrentVersion.TabIndex = 1
        Me.lblRCCurrentVersion.Text = "Set in code"
        Me.lblRCCurrentVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRCAvailableVersion
        '
        Me.lblRCAvailableVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRCAvailableVersion.Location = New System.Drawing.Point(32, 120)
        Me.lblRCAvailableVersion.Name = "lblRCAvailableVersion"
        Me.lblRCAvailableVersion.Size = New System.Drawing.Size(680, 32)
        Me.lblRCAvailableVersion.TabIndex = 2
        Me.lblRCAvailableVersion.Text = "Set in code"
        Me.lblRCAvailableVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRCUpdateLink
        '
        Me.lblRCUpdateLink.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRCUpdateLink.Location = New System.Drawing.Point(32, 152)
        Me.lblRCUpdateLink.Name = "lblRCUpdateLink"
        Me.lblRCUpdateLink.Size = New System.Drawing.Size(680, 23)
        Me.lblRCUpdateLink.TabIndex = 3
        Me.lblRCUpdateLink.TabStop = True
        Me.lblRCUpdateLink.Text = "Set in code"
        Me.lblRCUpdateLink.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RichTextBoxRCPatchDetails
        '
        Me.RichTextBoxRCPatchDetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBoxRCPatchDetails.Location = New System.Drawing.Point(48, 200)
        Me.RichTextBoxRCPatchDetails.Name = "RichTextBoxRCPatchDetails"
        Me.RichTextBoxRCPatchDetails.Size = New System.Drawing.Size(560, 288)
        Me.RichTextBoxRCPatchDetails.TabIndex = 4
        Me.RichTextBoxRCPatchDetails.Text = ""
        Me.RichTextBoxRCPatchDetails.Visible = False
        '
        'lblPatchDetails
        '
        Me.lblPatchDetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPatchDetails.Location = New System.Drawing.Point(48, 184)
        Me.lblPatchDetails.Name = "lblPatchDetails"
        Me.lblPatchDetails.Size = New System.Drawing.Size(160, 16)
        Me.lblPatchDetails.TabIndex = 5
        Me.lblPatchDetails.Text = "Patch Details:"
        Me.lblPatchDetails.Visible = False
        '
        'FormRCUpdates
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(905, 503)
        Me.Controls.Add(Me.lblPatchDetails)
        Me.Controls.Add(Me.RichTextBoxRCPatchDetails)
        Me.Controls.Add(Me.lblRCUpdateLink)
        Me.Controls.Add(Me.lblRCAvailableVersion)
        Me.Controls.Add(Me.lblRCCurrentVersion)
        Me.Controls.Add(Me.lblRCUpdatesHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormRCUpdates"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "FormRCUpdates"
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
