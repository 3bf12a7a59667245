Partial Class FormCDMA1X_FTM17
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Public WithEvents ButtonAGPSEnableTestMode As System.Windows.Forms.Button
    Public WithEvents ButtonAGPSDisableTestMode As System.Windows.Forms.Button
    Public WithEvents ButtonAGPSSelfTest As System.Windows.Forms.Button
    Friend WithEvents TextBoxAGPSSelfTest As System.Windows.Forms.TextBox
    Public WithEvents ButtonAGPSSetIdleMode As System.Windows.Forms.Button
    Public WithEvents ButtonAGPSStandaloneTestMode As System.Windows.Forms.Button
    Public WithEvents ButtonAGPSSVTracking As System.Windows.Forms.Button
    Friend WithEvents NumericUpDownAGPSSVNumber As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxAGPSGetCTON As System.Windows.Forms.TextBox
    Public WithEvents ButtonAGPSGetCTON As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAGPSIQCapture As System.Windows.Forms.TextBox
    Public WithEvents ButtonAGPSIQCapture As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAGPSGetIQData As System.Windows.Forms.TextBox
    Public WithEvents ButtonAGPSGetIQData As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCDMA1X_FTM17))
        Me.Label1 = New System.Windows.Forms.Label
        Me.ButtonAGPSEnableTestMode = New System.Windows.Forms.Button
        Me.ButtonAGPSDisableTestMode = New System.Windows.Forms.Button
        Me.ButtonAGPSSelfTest = New System.Windows.Forms.Button
        Me.TextBoxAGPSSelfTest = New System.Windows.Forms.TextBox
        Me.ButtonAGPSSetIdleMode = New System.Windows.Forms.Button
        Me.ButtonAGPSStandaloneTestMode = New System.Windows.Forms.Button
        Me.ButtonAGPSSVTracking = New System.Windows.Forms.Button
        Me.NumericUpDownAGPSSVNumber = New System.Windows.Forms.NumericUpDown
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TextBoxAGPSGetCTON = New System.Windows.Forms.TextBox
        Me.ButtonAGPSGetCTON = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.TextBoxAGPSIQCapture = New System.Windows.Forms.TextBox
        Me.ButtonAGPSIQCapture = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBoxAGPSGetIQData = New System.Windows.Forms.TextBox
        Me.ButtonAGPSGetIQData = New System.Windows.Forms.Button
        CType(Me.NumericUpDownAGPSSVNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(133, 13)
        Me.Label1.TabIndex = 166
        Me.Label1.Text = "FTM AGPS Commands"
        '
        'ButtonAGPSEnableTestMode
        '
        Me.ButtonAGPSEnableTestMode.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAGPSEnableTestMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAGPSEnableTestMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAGPSEnableTestMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAGPSEnableTestMode.Location = New System.Drawing.Point(10, 55)
        Me.ButtonAGPSEnableTestMode.Name = "ButtonAGPSEnableTestMode"
        Me.ButtonAGPSEnableTestMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAGPSEnableTestMode.Size = New System.Drawing.Size(121, 21)
        Me.ButtonAGPSEnableTestMode.TabIndex = 167
        Me.ButtonAGPSEnableTestMode.Text = "Enable Test Mode"
        Me.ButtonAGPSEnableTestMode.UseVisualStyleBackColor = False
        '
        'ButtonAGPSDisableTestMode
        '
        Me.ButtonAGPSDisableTestMode.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAGPSDisableTestMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAGPSDisableTestMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAGPSDisableTestMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAGPSDisableTestMode.Location = New System.Drawing.Point(10, 35)
        Me.ButtonAGPSDisableTestMode.Name = "ButtonAGPSDisableTestMode"
        Me.ButtonAGPSDisableTestMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAGPSDisableTestMode.Size = New System.Drawing.Size(121, 21)
        Me.ButtonAGPSDisableTestMode.TabIndex = 168
        Me.ButtonAGPSDisableTestMode.Text = "Disable Test Mode"
        Me.ButtonAGPSDisableTestMode.UseVisualStyleBackColor = False
        '
        'ButtonAGPSSelfTest
        '
        Me.ButtonAGPSSelfTest.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAGPSSelfTest.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAGPSSelfTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAGPSSelfTest.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAGPSSelfTest.Location = New System.Drawing.Point(17, 20)
        Me.ButtonAGPSSelfTest.Name = "ButtonAGPSSelfTest"
        Me.ButtonAGPSSelfTest.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAGPSSelfTest.Size = New System.Drawing.Size(121, 21)
        Me.ButtonAGPSSelfTest.TabIndex = 169
        Me.ButtonAGPSSelfTest.Text = "Execute"
        Me.ButtonAGPSSelfTest.UseVisualStyleBackColor = False
        '
        'TextBoxAGPSSelfTest
        '
        Me.TextBoxAGPSSelfTest.Location = New System.Drawing.Point(17, 47)
        Me.TextBoxAGPSSelfTest.Name = "TextBoxAGPSSelfTest"
        Me.TextBoxAGPSSelfTest.Size = New System.Drawing.Size(121, 20)
        Me.TextBoxAGPSSelfTest.TabIndex = 170
        '
        'ButtonAGPSSetIdleMode
        '
        Me.ButtonAGPSSetIdleMode.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAGPSSetIdleMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAGPSSetIdleMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAGPSSetIdleMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAGPSSetIdleMode.Location = New System.Drawing.Point(158, 35)
        Me.ButtonAGPSSetIdleMode.Name = "ButtonAGPSSetIdleMode"
        Me.ButtonAGPSSetIdleMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAGPSSetIdleMode.Size = New System.Drawing.Size(121, 21)
        Me.ButtonAGPSSetIdleMode.TabIndex = 171
        Me.ButtonAGPSSetIdleMode.Text = "Set Idle Mode"
        Me.ButtonAGPSSetIdleMode.UseVisualStyleBackColor = False
        '
        'ButtonAGPSStandaloneTestMode
        '
        Me.ButtonAGPSStandaloneTestMode.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAGPSStandaloneTestMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAGPSStandaloneTestMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAGPSStandaloneTestMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAGPSStandaloneTestMode.Location = New System.Drawing.Point(299, 35)
        Me.ButtonAGPSStandaloneTestMode.Name = "ButtonAGPSStandaloneTestMode"
        Me.ButtonAGPSStandaloneTestMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAGPSStandaloneTestMode.Size = New System.Drawing.Size(121, 21)
        Me.ButtonAGPSStandaloneTestMode.TabIndex = 172
        Me.ButtonAGPSStandaloneTestMode.Text = "Standalone Test Mode"
        Me.ButtonAGPSStandaloneTestMode.UseVisualStyleBackColor = False
        '
        'ButtonAGPSSVTracking
        '
        Me.ButtonAGPSSVTracking.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAGPSSVTracking.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAGPSSVTracking.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAGPSSVTracking.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAGPSSVTracking.Location = New System.Drawing.Point(6, 17)
        Me.ButtonAGPSSVTracking.Name = "ButtonAGPSSVTracking"
        Me.ButtonAGPSSVTracking.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAGPSSVTracking.Size = New System.Drawing.Size(121, 21)
        Me.ButtonAGPSSVTracking.TabIndex = 173
        Me.ButtonAGPSSVTracking.Text = "Execute"
        Me.ButtonAGPSSVTracking.UseVisualStyleBackColor = False
        '
        'NumericUpDownAGPSSVNumber
        '
        Me.NumericUpDownAGPSSVNumber.Location = New System.Drawing.Point(80, 44)
        Me.NumericUpDownAGPSSVNumber.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.NumericUpDownAGPSSVNumber.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownAGPSSVNumber.Name = "NumericUpDownAGPSSVNumber"
        Me.NumericUpDownAGPSSVNumber.Size = New System.Drawing.Size(46, 20)
        Me.NumericUpDownAGPSSVNumber.TabIndex = 174
        Me.NumericUpDownAGPSSVNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownAGPSSVNumber.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBoxAGPSSelfTest)
        Me.GroupBox1.Controls.Add(Me.ButtonAGPSSelfTest)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 82)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(151, 77)
        Me.GroupBox1.TabIndex = 175
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Self Test"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.NumericUpDownAGPSSVNumber)
        Me.GroupBox2.Controls.Add(Me.ButtonAGPSSVTracking)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 165)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(137, 74)
        Me.GroupBox2.TabIndex = 176
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "SV Tracking"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.TextBoxAGPSGetCTON)
        Me.GroupBox3.Controls.Add(Me.ButtonAGPSGetCTON)
        Me.GroupBox3.Location = New System.Drawing.Point(13, 245)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(151, 97)
        Me.GroupBox3.TabIndex = 177
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Get C/N"
        '
        'TextBoxAGPSGetCTON
        '
        Me.TextBoxAGPSGetCTON.Location = New System.Drawing.Point(16, 71)
        Me.TextBoxAGPSGetCTON.Name = "TextBoxAGPSGetCTON"
        Me.TextBoxAGPSGetCTON.Size = New System.Drawing.Size(121, 20)
        Me.TextBoxAGPSGetCTON.TabIndex = 170
        '
        'ButtonAGPSGetCTON
        '
        Me.ButtonAGPSGetCTON.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAGPSGetCTON.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAGPSGetCTON.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAGPSGetCTON.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAGPSGetCTON.Location = New System.Drawing.Point(17, 20)
        Me.ButtonAGPSGetCTON.Name = "ButtonAGPSGetCTON"
        Me.ButtonAGPSGetCTON.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAGPSGetCTON.Size = New System.Drawing.Size(121, 21)
        Me.ButtonAGPSGetCTON.TabIndex = 169
        Me.ButtonAGPSGetCTON.Text = "Get"
        Me.ButtonAGPSGetCTON.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 13)
        Me.Label2.TabIndex = 178
        Me.Label2.Text = "SV Number:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(43, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 13)
        Me.Label3.TabIndex = 179
        Me.Label3.Text = "C/N Value (dB):"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.TextBoxAGPSIQCapture)
        Me.GroupBox4.Controls.Add(Me.ButtonAGPSIQCapture)
        Me.GroupBox4.Location = New System.Drawing.Point(193, 82)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(156, 131)
        Me.GroupBox4.TabIndex = 178
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "IQ Capture"
        '
        'TextBoxAGPSIQCapture
        '
        Me.TextBoxAGPSIQCapture.Location = New System.Drawing.Point(17, 67)
        Me.TextBoxAGPSIQCapture.Multiline = True
        Me.TextBoxAGPSIQCapture.Name = "TextBoxAGPSIQCapture"
        Me.TextBoxAGPSIQCapture.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxAGPSIQCapture.Size = New System.Drawing.Size(121, 54)
        Me.TextBoxAGPSIQCapture.TabIndex = 170
        Me.TextBoxAGPSIQCapture.Text = "00000000000000000000000000"
        '
        'ButtonAGPSIQCapture
        '
        Me.ButtonAGPSIQCapture.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAGPSIQCapture.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAGPSIQCapture.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAGPSIQCapture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAGPSIQCapture.Location = New System.Drawing.Point(17, 20)
        Me.ButtonAGPSIQCapture.Name = "ButtonAGPSIQCapture"
        Me.ButtonAGPSIQCapture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAGPSIQCapture.Size = New System.Drawing.Size(121, 21)
        Me.ButtonAGPSIQCapture.TabIndex = 169
        Me.ButtonAGPSIQCapture.Text = "Execute"
        Me.ButtonAGPSIQCapture.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 51)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(147, 13)
        Me.Label4.TabIndex = 179
        Me.Label4.Text = "IQ Config (13 bytes hex data):"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.TextBoxAGPSGetIQData)
        Me.GroupBox5.Controls.Add(Me.ButtonAGPSGetIQData)
        Me.GroupBox5.Location = New System.Drawing.Point(426, 12)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(300, 417)
        Me.GroupBox5.TabIndex = 179
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Get IQ Data"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 51)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(153, 13)
        Me.Label5.TabIndex = 179
        Me.Label5.Text = "IQ Config (514 bytes hex data):"
        '
        'TextBoxAGPSGetIQData
        '
        Me.TextBoxAGPSGetIQData.Location = New System.Drawing.Point(13, 67)
        Me.TextBoxAGPSGetIQData.Multiline = True
        Me.TextBoxAGPSGetIQData.Name = "TextBoxAGPSGetIQData"
        Me.TextBoxAGPSGetIQData.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxAGPSGetIQData.Size = New System.Drawing.Size(277, 340)
        Me.TextBoxAGPSGetIQData.TabIndex = 170
        Me.TextBoxAGPSGetIQData.Text = resources.GetString("TextBoxAGPSGetIQData.Text")
        '
        'ButtonAGPSGetIQData
        '
        Me.ButtonAGPSGetIQData.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAGPSGetIQData.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAGPSGetIQData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAGPSGetIQData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAGPSGetIQData.Location = New System.Drawing.Point(17, 20)
        Me.ButtonAGPSGetIQData.Name = "ButtonAGPSGetIQData"
        Me.ButtonAGPSGetIQData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAGPSGetIQData.Size = New System.Drawing.Size(121, 21)
        Me.ButtonAGPSGetIQData.TabIndex = 169
        Me.ButtonAGPSGetIQData.Text = "Execute"
        Me.ButtonAGPSGetIQData.UseVisualStyleBackColor = False
        '
        'FormCDMA1X_FTM17
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(889, 476)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ButtonAGPSStandaloneTestMode)
        Me.Controls.Add(Me.ButtonAGPSSetIdleMode)
        Me.Controls.Add(Me.ButtonAGPSEnableTestMode)
        Me.Controls.Add(Me.ButtonAGPSDisableTestMode)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormCDMA1X_FTM17"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "FormCDMA1X_FTM17"
        CType(Me.NumericUpDownAGPSSVNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
