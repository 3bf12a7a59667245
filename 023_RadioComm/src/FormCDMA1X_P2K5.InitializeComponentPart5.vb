Partial Public Class FormCDMA1X_P2K5
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Me.lblXUPID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblXUPID.Size = New System.Drawing.Size(40, 17)
        Me.lblXUPID.TabIndex = 14
        Me.lblXUPID.Text = "XUPID"
        Me.frmPKI_DATA_PROVISION.BackColor = System.Drawing.SystemColors.Control
        Me.frmPKI_DATA_PROVISION.Controls.Add(ButtonPKIContenImport)
        Me.frmPKI_DATA_PROVISION.Controls.Add(ButtonDeleteInternal)
        Me.frmPKI_DATA_PROVISION.Controls.Add(ComboBoxPKI_DATA_PROVISIONPKIDataType)
        Me.frmPKI_DATA_PROVISION.Controls.Add(cmdInternalTestMode)
        Me.frmPKI_DATA_PROVISION.Controls.Add(cmdVerifyKeyPairsNormal)
        Me.frmPKI_DATA_PROVISION.Controls.Add(cmdVerifyKeyPairsInternal)
        Me.frmPKI_DATA_PROVISION.Controls.Add(txtPKIResponse)
        Me.frmPKI_DATA_PROVISION.Controls.Add(lblPKIResponse)
        Me.frmPKI_DATA_PROVISION.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmPKI_DATA_PROVISION.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmPKI_DATA_PROVISION.Location = New System.Drawing.Point(5, 375)
        Me.frmPKI_DATA_PROVISION.Name = "frmPKI_DATA_PROVISION"
        Me.frmPKI_DATA_PROVISION.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmPKI_DATA_PROVISION.Size = New System.Drawing.Size(362, 89)
        Me.frmPKI_DATA_PROVISION.TabIndex = 166
        Me.frmPKI_DATA_PROVISION.TabStop = False
        Me.frmPKI_DATA_PROVISION.Text = "PKI_DATA_PROVISION"
        Me.ButtonPKIContenImport.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonPKIContenImport.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonPKIContenImport.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPKIContenImport.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonPKIContenImport.Location = New System.Drawing.Point(183, 64)
        Me.ButtonPKIContenImport.Name = "ButtonPKIContenImport"
        Me.ButtonPKIContenImport.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonPKIContenImport.Size = New System.Drawing.Size(85, 21)
        Me.ButtonPKIContenImport.TabIndex = 53
        Me.ButtonPKIContenImport.Text = "Content Import"
        Me.ButtonPKIContenImport.UseVisualStyleBackColor = False
        Me.ButtonDeleteInternal.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonDeleteInternal.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonDeleteInternal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDeleteInternal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonDeleteInternal.Location = New System.Drawing.Point(113, 15)
        Me.ButtonDeleteInternal.Name = "ButtonDeleteInternal"
        Me.ButtonDeleteInternal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonDeleteInternal.Size = New System.Drawing.Size(104, 21)
        Me.ButtonDeleteInternal.TabIndex = 52
        Me.ButtonDeleteInternal.Text = "Delete - Internal"
        Me.ButtonDeleteInternal.UseVisualStyleBackColor = False
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.Items.AddRange(New Object() {"0004 = Production iTunes", "0005 = Test iTunes", "0008 = Production CMLA-issued OMAv2", "0009 = Test CMLA-issued OMAv2", "0014 = Janus", "002A = France MILABEX OMA", "002B = France MILABEX OMA Test", "0080 = Production Pritatro-issued OMA DRMv2 with Preloaded RO PKI Data", "0081 = Test Pritatro-issued OMA DRMv2 with Preloaded RO PKI Data", "0094 = Production Pritatro-issued OMA DRMv2 with Preloaded RO PKI Data for new TI OMAP-based Handsets1", "FFFF = Manual Entry"})
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.Location = New System.Drawing.Point(6, 40)
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.Name = "ComboBoxPKI_DATA_PROVISIONPKIDataType"
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.Size = New System.Drawing.Size(228, 21)
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.TabIndex = 51
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.Text = "PKI Data Type"
        Me.cmdInternalTestMode.BackColor = System.Drawing.SystemColors.Control
        Me.cmdInternalTestMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdInternalTestMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInternalTestMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdInternalTestMode.Location = New System.Drawing.Point(6, 15)
        Me.cmdInternalTestMode.Name = "cmdInternalTestMode"
        Me.cmdInternalTestMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdInternalTestMode.Size = New System.Drawing.Size(104, 21)
        Me.cmdInternalTestMode.TabIndex = 50
        Me.cmdInternalTestMode.Text = "Program - Internal"
        Me.cmdInternalTestMode.UseVisualStyleBackColor = False
        Me.cmdVerifyKeyPairsNormal.BackColor = System.Drawing.SystemColors.Control
        Me.cmdVerifyKeyPairsNormal.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdVerifyKeyPairsNormal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVerifyKeyPairsNormal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdVerifyKeyPairsNormal.Location = New System.Drawing.Point(96, 64)
        Me.cmdVerifyKeyPairsNormal.Name = "cmdVerifyKeyPairsNormal"
        Me.cmdVerifyKeyPairsNormal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdVerifyKeyPairsNormal.Size = New System.Drawing.Size(85, 21)
        Me.cmdVerifyKeyPairsNormal.TabIndex = 49
        Me.cmdVerifyKeyPairsNormal.Text = "Verify - Normal"
        Me.cmdVerifyKeyPairsNormal.UseVisualStyleBackColor = False
        Me.cmdVerifyKeyPairsInternal.BackColor = System.Drawing.SystemColors.Control
        Me.cmdVerifyKeyPairsInternal.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdVerifyKeyPairsInternal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVerifyKeyPairsInternal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdVerifyKeyPairsInternal.Location = New System.Drawing.Point(7, 64)
        Me.cmdVerifyKeyPairsInternal.Name = "cmdVerifyKeyPairsInternal"
        Me.cmdVerifyKeyPairsInternal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdVerifyKeyPairsInternal.Size = New System.Drawing.Size(85, 21)
        Me.cmdVerifyKeyPairsInternal.TabIndex = 48
        Me.cmdVerifyKeyPairsInternal.Text = "Verify - Internal"
        Me.cmdVerifyKeyPairsInternal.UseVisualStyleBackColor = False
        Me.txtPKIResponse.AcceptsReturn = True
        Me.txtPKIResponse.BackColor = System.Drawing.SystemColors.Window
        Me.txtPKIResponse.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPKIResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPKIResponse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPKIResponse.Location = New System.Drawing.Point(234, 25)
        Me.txtPKIResponse.MaxLength = 0
        Me.txtPKIResponse.Multiline = True
        Me.txtPKIResponse.Name = "txtPKIResponse"
        Me.txtPKIResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPKIResponse.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtPKIResponse.Size = New System.Drawing.Size(124, 37)
        Me.txtPKIResponse.TabIndex = 45
        Me.txtPKIResponse.WordWrap = False
        Me.lblPKIResponse.BackColor = System.Drawing.SystemColors.Control
        Me.lblPKIResponse.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPKIResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPKIResponse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPKIResponse.Location = New System.Drawing.Point(223, 8)
        Me.lblPKIResponse.Name = "lblPKIResponse"
        Me.lblPKIResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPKIResponse.Size = New System.Drawing.Size(60, 15)
        Me.lblPKIResponse.TabIndex = 46
        Me.lblPKIResponse.Text = "Response:"
        Me.lblPKIResponse.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(905, 476)
        Me.Controls.Add(frmPKI_DATA_PROVISION)
        Me.Controls.Add(frmXUPID)
        Me.Controls.Add(frmGPS_CHECK_AGC)
        Me.Controls.Add(GroupBox8)
        Me.Controls.Add(GroupBox7)
        Me.Controls.Add(GroupBox6)
        Me.Controls.Add(GroupBox5)
        Me.Controls.Add(GroupBoxAP_BP_SW)
        Me.Controls.Add(GroupBox4)
        Me.Controls.Add(GroupBox3)
        Me.Controls.Add(GroupBox2)
        Me.Controls.Add(frmAud_SAMP)
        Me.Controls.Add(GroupBoxAUD_PLAY_MEDIA_FILE)
        Me.Controls.Add(frmSBSDY_UIM_LCK)
        Me.Controls.Add(GroupBox1)
        Me.Controls.Add(frmTouchScreen)
        Me.Controls.Add(frmEGPM)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormCDMA1X_P2K5"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "FormCDMA1X_P2K5"
        Me.frmEGPM.ResumeLayout(False)
        Me.frmTouchScreen.ResumeLayout(False)
        Me.frmTouchScreen.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.frmSBSDY_UIM_LCK.ResumeLayout(False)
        Me.frmSBSDY_UIM_LCK.PerformLayout()
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.ResumeLayout(False)
        Me.GroupBoxAUD_PLAY_MEDIA_FILE.PerformLayout()
        Me.frmAud_SAMP.ResumeLayout(False)
        Me.frmAud_SAMP.PerformLayout()
        Me.frmAUD_SAMPRate.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBoxAP_BP_SW.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.frmGPS_CHECK_AGC.ResumeLayout(False)
        Me.frmGPS_CHECK_AGC.PerformLayout()
        Me.frmXUPID.ResumeLayout(False)
        Me.frmXUPID.PerformLayout()
        Me.frmPKI_DATA_PROVISION.ResumeLayout(False)
        Me.frmPKI_DATA_PROVISION.PerformLayout()
        Me.ResumeLayout(False)
    End Sub
#End Region
End Class
