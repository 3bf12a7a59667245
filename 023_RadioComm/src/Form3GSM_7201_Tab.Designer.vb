Partial Class Form3GSM_7201_Tab
#Region "Windows Form Designer generated code "
	Private components As System.ComponentModel.IContainer

	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.TabMain = New System.Windows.Forms.TabControl
		Me.TabPage1 = New System.Windows.Forms.TabPage
		Me.TabPage2 = New System.Windows.Forms.TabPage
		Me.TabPage3 = New System.Windows.Forms.TabPage
		Me.TabPage4 = New System.Windows.Forms.TabPage
		Me.TabPage5 = New System.Windows.Forms.TabPage
		Me.TabPage6 = New System.Windows.Forms.TabPage
		Me.TabPage7 = New System.Windows.Forms.TabPage
		Me.TabPage8 = New System.Windows.Forms.TabPage
		Me.TabPage9 = New System.Windows.Forms.TabPage
		Me.TabPage10 = New System.Windows.Forms.TabPage
		Me.TabPage11 = New System.Windows.Forms.TabPage
		Me.TabPage12 = New System.Windows.Forms.TabPage
		Me.TabPage13 = New System.Windows.Forms.TabPage
		Me.TabPage14 = New System.Windows.Forms.TabPage
		Me.TabPage15 = New System.Windows.Forms.TabPage
		Me.TabPage16 = New System.Windows.Forms.TabPage
		Me.TabPage17 = New System.Windows.Forms.TabPage
		Me.TabPage18 = New System.Windows.Forms.TabPage
		Me.TabPage19 = New System.Windows.Forms.TabPage
		Me.TabPage20 = New System.Windows.Forms.TabPage
		Me.TabPage21 = New System.Windows.Forms.TabPage
		Me.TabPage22 = New System.Windows.Forms.TabPage
		Me.TabMain.SuspendLayout()
		Me.SuspendLayout()
		'
		'TabMain
		'
		Me.TabMain.Controls.Add(Me.TabPage1)
		Me.TabMain.Controls.Add(Me.TabPage2)
		Me.TabMain.Controls.Add(Me.TabPage3)
		Me.TabMain.Controls.Add(Me.TabPage4)
		Me.TabMain.Controls.Add(Me.TabPage5)
		Me.TabMain.Controls.Add(Me.TabPage6)
		Me.TabMain.Controls.Add(Me.TabPage7)
		Me.TabMain.Controls.Add(Me.TabPage8)
		Me.TabMain.Controls.Add(Me.TabPage9)
		Me.TabMain.Controls.Add(Me.TabPage10)
		Me.TabMain.Controls.Add(Me.TabPage11)
		Me.TabMain.Controls.Add(Me.TabPage12)
		Me.TabMain.Controls.Add(Me.TabPage13)
		Me.TabMain.Controls.Add(Me.TabPage14)
		Me.TabMain.Controls.Add(Me.TabPage15)
		Me.TabMain.Controls.Add(Me.TabPage16)
		Me.TabMain.Controls.Add(Me.TabPage17)
		Me.TabMain.Controls.Add(Me.TabPage18)
		Me.TabMain.Controls.Add(Me.TabPage19)
		Me.TabMain.Controls.Add(Me.TabPage20)
		Me.TabMain.Controls.Add(Me.TabPage21)
		Me.TabMain.Controls.Add(Me.TabPage22)
		Me.TabMain.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TabMain.Location = New System.Drawing.Point(0, 0)
		Me.TabMain.Name = "TabMain"
		Me.TabMain.SelectedIndex = 0
		Me.TabMain.Size = New System.Drawing.Size(920, 564)
		Me.TabMain.TabIndex = 0
		'
		'TabPage1
		'
		Me.TabPage1.Location = New System.Drawing.Point(4, 24)
		Me.TabPage1.Name = "TabPage1"
		Me.TabPage1.Size = New System.Drawing.Size(912, 536)
		Me.TabPage1.TabIndex = 0
		Me.TabPage1.Text = "FTM Common 1"
		Me.TabPage1.UseVisualStyleBackColor = True
		'
		'TabPage2
		'
		Me.TabPage2.Location = New System.Drawing.Point(4, 24)
		Me.TabPage2.Name = "TabPage2"
		Me.TabPage2.Size = New System.Drawing.Size(912, 536)
		Me.TabPage2.TabIndex = 1
		Me.TabPage2.Text = "FTM Common 2"
		Me.TabPage2.UseVisualStyleBackColor = True
		'
		'TabPage3
		'
		Me.TabPage3.Location = New System.Drawing.Point(4, 24)
		Me.TabPage3.Name = "TabPage3"
		Me.TabPage3.Size = New System.Drawing.Size(912, 536)
		Me.TabPage3.TabIndex = 2
		Me.TabPage3.Text = "FTM Common 3"
		Me.TabPage3.UseVisualStyleBackColor = True
		'
		'TabPage4
		'
		Me.TabPage4.Location = New System.Drawing.Point(4, 24)
		Me.TabPage4.Name = "TabPage4"
		Me.TabPage4.Size = New System.Drawing.Size(912, 536)
		Me.TabPage4.TabIndex = 3
		Me.TabPage4.Text = "FTM GSM"
		Me.TabPage4.UseVisualStyleBackColor = True
		'
		'TabPage5
		'
		Me.TabPage5.Location = New System.Drawing.Point(4, 24)
		Me.TabPage5.Name = "TabPage5"
		Me.TabPage5.Size = New System.Drawing.Size(912, 536)
		Me.TabPage5.TabIndex = 4
		Me.TabPage5.Text = "FTM Audio"
		Me.TabPage5.UseVisualStyleBackColor = True
		'
		'TabPage6
		'
		Me.TabPage6.Location = New System.Drawing.Point(4, 24)
		Me.TabPage6.Name = "TabPage6"
		Me.TabPage6.Size = New System.Drawing.Size(912, 536)
		Me.TabPage6.TabIndex = 5
		Me.TabPage6.Text = "FTM 10"
		Me.TabPage6.UseVisualStyleBackColor = True
		'
		'TabPage7
		'
		Me.TabPage7.Location = New System.Drawing.Point(4, 24)
		Me.TabPage7.Name = "TabPage7"
		Me.TabPage7.Size = New System.Drawing.Size(912, 536)
		Me.TabPage7.TabIndex = 6
		Me.TabPage7.Text = "FTM GSM BER"
		Me.TabPage7.UseVisualStyleBackColor = True
		'
		'TabPage8
		'
		Me.TabPage8.Location = New System.Drawing.Point(4, 24)
		Me.TabPage8.Name = "TabPage8"
		Me.TabPage8.Size = New System.Drawing.Size(912, 536)
		Me.TabPage8.TabIndex = 7
		Me.TabPage8.Text = "FTM WCDMA"
		Me.TabPage8.UseVisualStyleBackColor = True
		'
		'TabPage9
		'
		Me.TabPage9.Location = New System.Drawing.Point(4, 24)
		Me.TabPage9.Name = "TabPage9"
		Me.TabPage9.Size = New System.Drawing.Size(912, 536)
		Me.TabPage9.TabIndex = 8
		Me.TabPage9.Text = "FTM WCDMA BER"
		Me.TabPage9.UseVisualStyleBackColor = True
		'
		'TabPage10
		'
		Me.TabPage10.Location = New System.Drawing.Point(4, 24)
		Me.TabPage10.Name = "TabPage10"
		Me.TabPage10.Size = New System.Drawing.Size(912, 536)
		Me.TabPage10.TabIndex = 9
		Me.TabPage10.Text = "FTM Polar"
		Me.TabPage10.UseVisualStyleBackColor = True
		'
		'TabPage11
		'
		Me.TabPage11.Location = New System.Drawing.Point(4, 24)
		Me.TabPage11.Name = "TabPage11"
		Me.TabPage11.Size = New System.Drawing.Size(912, 536)
		Me.TabPage11.TabIndex = 10
		Me.TabPage11.Text = "FTM BT"
		Me.TabPage11.UseVisualStyleBackColor = True
		'
		'TabPage12
		'
		Me.TabPage12.Location = New System.Drawing.Point(4, 24)
		Me.TabPage12.Name = "TabPage12"
		Me.TabPage12.Size = New System.Drawing.Size(912, 536)
		Me.TabPage12.TabIndex = 10
		Me.TabPage12.Text = "FTM AGPS"
		Me.TabPage12.UseVisualStyleBackColor = True
		'
		'TabPage13
		'
		Me.TabPage13.Location = New System.Drawing.Point(4, 24)
		Me.TabPage13.Name = "TabPage13"
		Me.TabPage13.Size = New System.Drawing.Size(912, 536)
		Me.TabPage13.TabIndex = 10
		Me.TabPage13.Text = "GSM 1"
		Me.TabPage13.UseVisualStyleBackColor = True
		'
		'TabPage14
		'
		Me.TabPage14.Location = New System.Drawing.Point(4, 24)
		Me.TabPage14.Name = "TabPage14"
		Me.TabPage14.Size = New System.Drawing.Size(912, 536)
		Me.TabPage14.TabIndex = 10
		Me.TabPage14.Text = "GSM 2"
		Me.TabPage14.UseVisualStyleBackColor = True
		'
		'TabPage15
		'
		Me.TabPage15.Location = New System.Drawing.Point(4, 24)
		Me.TabPage15.Name = "TabPage15"
		Me.TabPage15.Size = New System.Drawing.Size(912, 536)
		Me.TabPage15.TabIndex = 10
		Me.TabPage15.Text = "GSM 3"
		Me.TabPage15.UseVisualStyleBackColor = True
		'
		'TabPage16
		'
		Me.TabPage16.Location = New System.Drawing.Point(4, 24)
		Me.TabPage16.Name = "TabPage16"
		Me.TabPage16.Size = New System.Drawing.Size(912, 536)
		Me.TabPage16.TabIndex = 10
		Me.TabPage16.Text = "GSM 4"
		Me.TabPage16.UseVisualStyleBackColor = True
		'
		'TabPage17
		'
		Me.TabPage17.Location = New System.Drawing.Point(4, 24)
		Me.TabPage17.Name = "TabPage17"
		Me.TabPage17.Size = New System.Drawing.Size(912, 536)
		Me.TabPage17.TabIndex = 10
		Me.TabPage17.Text = "WCDMA 1"
		Me.TabPage17.UseVisualStyleBackColor = True
		'
		'TabPage18
		'
		Me.TabPage18.Location = New System.Drawing.Point(4, 24)
		Me.TabPage18.Name = "TabPage18"
		Me.TabPage18.Size = New System.Drawing.Size(912, 536)
		Me.TabPage18.TabIndex = 10
		Me.TabPage18.Text = "CIT 1"
		Me.TabPage18.UseVisualStyleBackColor = True
		'
		'TabPage19
		'
		Me.TabPage19.Location = New System.Drawing.Point(4, 24)
		Me.TabPage19.Name = "TabPage19"
		Me.TabPage19.Size = New System.Drawing.Size(912, 536)
		Me.TabPage19.TabIndex = 10
		Me.TabPage19.Text = "CIT 2"
		Me.TabPage19.UseVisualStyleBackColor = True
		'
		'TabPage20
		'
		Me.TabPage20.Location = New System.Drawing.Point(4, 24)
		Me.TabPage20.Name = "TabPage20"
		Me.TabPage20.Size = New System.Drawing.Size(912, 536)
		Me.TabPage20.TabIndex = 10
		Me.TabPage20.Text = "Diag GSM"
		Me.TabPage20.UseVisualStyleBackColor = True
		'
		'TabPage21
		'
		Me.TabPage21.Location = New System.Drawing.Point(4, 24)
		Me.TabPage21.Name = "TabPage21"
		Me.TabPage21.Size = New System.Drawing.Size(912, 536)
		Me.TabPage21.TabIndex = 10
		Me.TabPage21.Text = "Diag Memory"
		Me.TabPage21.UseVisualStyleBackColor = True
		'
		'TabPage22
		'
		Me.TabPage22.Location = New System.Drawing.Point(4, 24)
		Me.TabPage22.Name = "TabPage22"
		Me.TabPage22.Size = New System.Drawing.Size(912, 536)
		Me.TabPage22.TabIndex = 10
		Me.TabPage22.Text = "Updates"
		Me.TabPage22.UseVisualStyleBackColor = True
		'
		'Form3GSM_7201_Tab
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(825, 539)
		Me.Controls.Add(Me.TabMain)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Name = "Form3GSM_7201_Tab"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Form3GSM_7201_Tab"
		Me.TabMain.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents TabMain As System.Windows.Forms.TabControl
	Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage17 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage18 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage19 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage20 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage21 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage22 As System.Windows.Forms.TabPage
#End Region 
End Class
