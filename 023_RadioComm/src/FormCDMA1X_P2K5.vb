Option Explicit On 
Option Strict On

Imports Microsoft.Win32
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.IO.Ports
Imports System.Math
Imports System.Array
Imports System.Diagnostics
Imports System.Runtime.InteropServices
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Text
Imports System.Data.SqlTypes
Imports Gigasoft.ProEssentials
Imports Gigasoft.ProEssentials.Enums


Partial Public Class FormCDMA1X_P2K5
    Inherits System.Windows.Forms.Form

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    'Windows Form Designer generated code
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart2()
        '
        'frmAUD_SAMPRate
        '
        Me.frmAUD_SAMPRate.Location = New System.Drawing.Point(8, 16)
        Me.frmAUD_SAMPRate.Name = "frmAUD_SAMPRate"
        Me.frmAUD_SAMPRate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAUD_SAMPRate.Size = New System.Drawing.Size(81, 57)
        Me.frmAUD_SAMPRate.TabIndex = 76
        Me.frmAUD_SAMPRate.TabStop = False
        Me.frmAUD_SAMPRate.Text = "Sample Rate"
        '
        'optAUD_SAMPRate16
        '
        Me.optAUD_SAMPRate16.BackColor = System.Drawing.SystemColors.Control
        Me.optAUD_SAMPRate16.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAUD_SAMPRate16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAUD_SAMPRate16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAUD_SAMPRate16.Location = New System.Drawing.Point(8, 32)
        Me.optAUD_SAMPRate16.Name = "optAUD_SAMPRate16"
        Me.optAUD_SAMPRate16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAUD_SAMPRate16.Size = New System.Drawing.Size(57, 17)
        Me.optAUD_SAMPRate16.TabIndex = 78
        Me.optAUD_SAMPRate16.TabStop = True
        Me.optAUD_SAMPRate16.Text = "16 kHz"
        Me.optAUD_SAMPRate16.UseVisualStyleBackColor = False
        '
        'optAUD_SAMPRate8
        '
        Me.optAUD_SAMPRate8.BackColor = System.Drawing.SystemColors.Control
        Me.optAUD_SAMPRate8.Checked = True
        Me.optAUD_SAMPRate8.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAUD_SAMPRate8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAUD_SAMPRate8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAUD_SAMPRate8.Location = New System.Drawing.Point(8, 16)
        Me.optAUD_SAMPRate8.Name = "optAUD_SAMPRate8"
        Me.optAUD_SAMPRate8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAUD_SAMPRate8.Size = New System.Drawing.Size(65, 17)
        Me.optAUD_SAMPRate8.TabIndex = 77
        Me.optAUD_SAMPRate8.TabStop = True
        Me.optAUD_SAMPRate8.Text = "8 kHz"
        Me.optAUD_SAMPRate8.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(98, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(105, 17)
        Me.Label1.TabIndex = 81
        Me.Label1.Text = "Sample Time (mS):"
        '
        'lblAUD_SAMPData
        '
        Me.lblAUD_SAMPData.BackColor = System.Drawing.SystemColors.Control
        Me.lblAUD_SAMPData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAUD_SAMPData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAUD_SAMPData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAUD_SAMPData.Location = New System.Drawing.Point(16, 96)
        Me.lblAUD_SAMPData.Name = "lblAUD_SAMPData"
        Me.lblAUD_SAMPData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAUD_SAMPData.Size = New System.Drawing.Size(81, 17)
        Me.lblAUD_SAMPData.TabIndex = 82
        Me.lblAUD_SAMPData.Text = "Returned Data"
        '
        'lblAUD_SAMPSamples
        '
        Me.lblAUD_SAMPSamples.BackColor = System.Drawing.SystemColors.Control
        Me.lblAUD_SAMPSamples.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAUD_SAMPSamples.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAUD_SAMPSamples.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAUD_SAMPSamples.Location = New System.Drawing.Point(120, 80)
        Me.lblAUD_SAMPSamples.Name = "lblAUD_SAMPSamples"
        Me.lblAUD_SAMPSamples.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAUD_SAMPSamples.Size = New System.Drawing.Size(105, 17)
        Me.lblAUD_SAMPSamples.TabIndex = 81
        Me.lblAUD_SAMPSamples.Text = "# Samples Returned"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Controls.Add(Me.TextBoxBiometricsSwipeTest)
        Me.GroupBox2.Controls.Add(Me.ButtonBiometricsSwipeTest)
        Me.GroupBox2.Controls.Add(Me.ButtonBiometricsSelfTest)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(530, 415)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(132, 61)
        Me.GroupBox2.TabIndex = 150
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "BIOMETRICS"
        '
        'TextBoxBiometricsSwipeTest
        '
        Me.TextBoxBiometricsSwipeTest.AcceptsReturn = True
        Me.TextBoxBiometricsSwipeTest.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxBiometricsSwipeTest.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxBiometricsSwipeTest.Enabled = False
        Me.TextBoxBiometricsSwipeTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBiometricsSwipeTest.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxBiometricsSwipeTest.Location = New System.Drawing.Point(86, 37)
        Me.TextBoxBiometricsSwipeTest.MaxLength = 0
        Me.TextBoxBiometricsSwipeTest.Name = "TextBoxBiometricsSwipeTest"
        Me.TextBoxBiometricsSwipeTest.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxBiometricsSwipeTest.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxBiometricsSwipeTest.TabIndex = 46
        '
        'ButtonBiometricsSwipeTest
        '
        Me.ButtonBiometricsSwipeTest.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonBiometricsSwipeTest.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonBiometricsSwipeTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBiometricsSwipeTest.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonBiometricsSwipeTest.Location = New System.Drawing.Point(10, 35)
        Me.ButtonBiometricsSwipeTest.Name = "ButtonBiometricsSwipeTest"
        Me.ButtonBiometricsSwipeTest.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonBiometricsSwipeTest.Size = New System.Drawing.Size(72, 19)
        Me.ButtonBiometricsSwipeTest.TabIndex = 45
        Me.ButtonBiometricsSwipeTest.Text = "Swipe Test"
        Me.ButtonBiometricsSwipeTest.UseVisualStyleBackColor = False
        '
        'ButtonBiometricsSelfTest
        '
        Me.ButtonBiometricsSelfTest.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonBiometricsSelfTest.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonBiometricsSelfTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBiometricsSelfTest.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonBiometricsSelfTest.Location = New System.Drawing.Point(10, 17)
        Me.ButtonBiometricsSelfTest.Name = "ButtonBiometricsSelfTest"
        Me.ButtonBiometricsSelfTest.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonBiometricsSelfTest.Size = New System.Drawing.Size(78, 19)
        Me.ButtonBiometricsSelfTest.TabIndex = 44
        Me.ButtonBiometricsSelfTest.Text = "Self Test"
        Me.ButtonBiometricsSelfTest.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.Button1ButtonFuelGaugeCapacity)
        Me.GroupBox3.Controls.Add(Me.TextBoxFuelGauge)
        Me.GroupBox3.Controls.Add(Me.Button1ButtonFuelGaugeVoltage)
        Me.GroupBox3.Controls.Add(Me.ButtonFuelGaugeCurrent)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(1, 270)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(142, 79)
        Me.GroupBox3.TabIndex = 151
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "FUEL_GAUGE"
        '
        'Button1ButtonFuelGaugeCapacity
        '
        Me.Button1ButtonFuelGaugeCapacity.BackColor = System.Drawing.SystemColors.Control
        Me.Button1ButtonFuelGaugeCapacity.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1ButtonFuelGaugeCapacity.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1ButtonFuelGaugeCapacity.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1ButtonFuelGaugeCapacity.Location = New System.Drawing.Point(10, 53)
        Me.Button1ButtonFuelGaugeCapacity.Name = "Button1ButtonFuelGaugeCapacity"
        Me.Button1ButtonFuelGaugeCapacity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1ButtonFuelGaugeCapacity.Size = New System.Drawing.Size(72, 19)
        Me.Button1ButtonFuelGaugeCapacity.TabIndex = 47
        Me.Button1ButtonFuelGaugeCapacity.Text = "Capacity"
        Me.Button1ButtonFuelGaugeCapacity.UseVisualStyleBackColor = False
        '
        'TextBoxFuelGauge
        '
        Me.TextBoxFuelGauge.AcceptsReturn = True
        Me.TextBoxFuelGauge.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxFuelGauge.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxFuelGauge.Enabled = False
        Me.TextBoxFuelGauge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxFuelGauge.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxFuelGauge.Location = New System.Drawing.Point(88, 35)
        Me.TextBoxFuelGauge.MaxLength = 0
        Me.TextBoxFuelGauge.Name = "TextBoxFuelGauge"
        Me.TextBoxFuelGauge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxFuelGauge.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxFuelGauge.TabIndex = 46
        '
        'Button1ButtonFuelGaugeVoltage
        '
        Me.Button1ButtonFuelGaugeVoltage.BackColor = System.Drawing.SystemColors.Control
        Me.Button1ButtonFuelGaugeVoltage.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1ButtonFuelGaugeVoltage.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1ButtonFuelGaugeVoltage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1ButtonFuelGaugeVoltage.Location = New System.Drawing.Point(10, 35)
        Me.Button1ButtonFuelGaugeVoltage.Name = "Button1ButtonFuelGaugeVoltage"
        Me.Button1ButtonFuelGaugeVoltage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1ButtonFuelGaugeVoltage.Size = New System.Drawing.Size(72, 19)
        Me.Button1ButtonFuelGaugeVoltage.TabIndex = 45
        Me.Button1ButtonFuelGaugeVoltage.Text = "Voltage"
        Me.Button1ButtonFuelGaugeVoltage.UseVisualStyleBackColor = False
        '
        'ButtonFuelGaugeCurrent
        '
        Me.ButtonFuelGaugeCurrent.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonFuelGaugeCurrent.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonFuelGaugeCurrent.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFuelGaugeCurrent.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonFuelGaugeCurrent.Location = New System.Drawing.Point(10, 17)
        Me.ButtonFuelGaugeCurrent.Name = "ButtonFuelGaugeCurrent"
        Me.ButtonFuelGaugeCurrent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonFuelGaugeCurrent.Size = New System.Drawing.Size(72, 19)
        Me.ButtonFuelGaugeCurrent.TabIndex = 44
        Me.ButtonFuelGaugeCurrent.Text = "Current"
        Me.ButtonFuelGaugeCurrent.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox4.Controls.Add(Me.ComboBoxTV_OUTOption)
        Me.GroupBox4.Controls.Add(Me.ComboBoxTV_OUTAction)
        Me.GroupBox4.Controls.Add(Me.ButtonTV_OUT)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(373, 261)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox4.Size = New System.Drawing.Size(151, 106)
        Me.GroupBox4.TabIndex = 152
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "TV_OUT"
        '
        'ComboBoxTV_OUTOption
        '
        Me.ComboBoxTV_OUTOption.Location = New System.Drawing.Point(6, 44)
        Me.ComboBoxTV_OUTOption.Name = "ComboBoxTV_OUTOption"
        Me.ComboBoxTV_OUTOption.Size = New System.Drawing.Size(137, 21)
        Me.ComboBoxTV_OUTOption.TabIndex = 93
        Me.ComboBoxTV_OUTOption.Text = "Select Option"
        '
        'ComboBoxTV_OUTAction
        '
        Me.ComboBoxTV_OUTAction.Items.AddRange(New Object() {"00 = Set Output", "01 = Set Encoding", "02 = Set Orientation"})
        Me.ComboBoxTV_OUTAction.Location = New System.Drawing.Point(6, 17)
        Me.ComboBoxTV_OUTAction.Name = "ComboBoxTV_OUTAction"
        Me.ComboBoxTV_OUTAction.Size = New System.Drawing.Size(137, 21)
        Me.ComboBoxTV_OUTAction.TabIndex = 92
        Me.ComboBoxTV_OUTAction.Text = "Select Action"
        '
        'ButtonTV_OUT
        '
        Me.ButtonTV_OUT.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTV_OUT.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTV_OUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTV_OUT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTV_OUT.Location = New System.Drawing.Point(39, 71)
        Me.ButtonTV_OUT.Name = "ButtonTV_OUT"
        Me.ButtonTV_OUT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTV_OUT.Size = New System.Drawing.Size(54, 21)
        Me.ButtonTV_OUT.TabIndex = 45
        Me.ButtonTV_OUT.Text = "Execute"
        Me.ButtonTV_OUT.UseVisualStyleBackColor = False
        '
        'GroupBoxAP_BP_SW
        '
        Me.GroupBoxAP_BP_SW.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxAP_BP_SW.Controls.Add(Me.ButtonAP_BP_SW_AP)
        Me.GroupBoxAP_BP_SW.Controls.Add(Me.ButtonAP_BP_SW_BP)
        Me.GroupBoxAP_BP_SW.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxAP_BP_SW.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxAP_BP_SW.Location = New System.Drawing.Point(1, 175)
        Me.GroupBoxAP_BP_SW.Name = "GroupBoxAP_BP_SW"
        Me.GroupBoxAP_BP_SW.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxAP_BP_SW.Size = New System.Drawing.Size(81, 62)
        Me.GroupBoxAP_BP_SW.TabIndex = 153
        Me.GroupBoxAP_BP_SW.TabStop = False
        Me.GroupBoxAP_BP_SW.Text = "AP_BP_SW"
        '
        'ButtonAP_BP_SW_AP
        '
        Me.ButtonAP_BP_SW_AP.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAP_BP_SW_AP.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAP_BP_SW_AP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAP_BP_SW_AP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAP_BP_SW_AP.Location = New System.Drawing.Point(8, 16)
        Me.ButtonAP_BP_SW_AP.Name = "ButtonAP_BP_SW_AP"
        Me.ButtonAP_BP_SW_AP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAP_BP_SW_AP.Size = New System.Drawing.Size(65, 19)
        Me.ButtonAP_BP_SW_AP.TabIndex = 116
        Me.ButtonAP_BP_SW_AP.Text = "AP"
        Me.ButtonAP_BP_SW_AP.UseVisualStyleBackColor = False
        '
        'ButtonAP_BP_SW_BP
        '
        Me.ButtonAP_BP_SW_BP.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAP_BP_SW_BP.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAP_BP_SW_BP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAP_BP_SW_BP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAP_BP_SW_BP.Location = New System.Drawing.Point(8, 37)
        Me.ButtonAP_BP_SW_BP.Name = "ButtonAP_BP_SW_BP"
        Me.ButtonAP_BP_SW_BP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAP_BP_SW_BP.Size = New System.Drawing.Size(65, 19)
        Me.ButtonAP_BP_SW_BP.TabIndex = 115
        Me.ButtonAP_BP_SW_BP.Text = "BP"
        Me.ButtonAP_BP_SW_BP.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox5.Controls.Add(Me.TextBoxLGHT_SNSR)
        Me.GroupBox5.Controls.Add(Me.ButtonLGHT_SNSR)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(144, 271)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox5.Size = New System.Drawing.Size(207, 100)
        Me.GroupBox5.TabIndex = 154
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "LGHT_SNSR"
        '
        'TextBoxLGHT_SNSR
        '
        Me.TextBoxLGHT_SNSR.AcceptsReturn = True
        Me.TextBoxLGHT_SNSR.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxLGHT_SNSR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxLGHT_SNSR.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLGHT_SNSR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxLGHT_SNSR.Location = New System.Drawing.Point(6, 49)
        Me.TextBoxLGHT_SNSR.MaxLength = 0
        Me.TextBoxLGHT_SNSR.Multiline = True
        Me.TextBoxLGHT_SNSR.Name = "TextBoxLGHT_SNSR"
        Me.TextBoxLGHT_SNSR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxLGHT_SNSR.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxLGHT_SNSR.Size = New System.Drawing.Size(195, 46)
        Me.TextBoxLGHT_SNSR.TabIndex = 89
        '
        'ButtonLGHT_SNSR
        '
        Me.ButtonLGHT_SNSR.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonLGHT_SNSR.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonLGHT_SNSR.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLGHT_SNSR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonLGHT_SNSR.Location = New System.Drawing.Point(22, 16)
        Me.ButtonLGHT_SNSR.Name = "ButtonLGHT_SNSR"
        Me.ButtonLGHT_SNSR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonLGHT_SNSR.Size = New System.Drawing.Size(57, 21)
        Me.ButtonLGHT_SNSR.TabIndex = 79
        Me.ButtonLGHT_SNSR.Text = "Execute"
        Me.ButtonLGHT_SNSR.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(6, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(81, 17)
        Me.Label3.TabIndex = 82
        Me.Label3.Text = "Returned Data"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox6.Controls.Add(Me.ButtonAccelAcceleration)
        Me.GroupBox6.Controls.Add(Me.ButtonAccelInterruptStatus)
        Me.GroupBox6.Controls.Add(Me.ButtonAccelExitTestMode)
        Me.GroupBox6.Controls.Add(Me.ButtonAccelSensTestMode)
        Me.GroupBox6.Controls.Add(Me.ButtonAccelIntTestMode)
        Me.GroupBox6.Controls.Add(Me.TextBoxAccelAccelerationZ)
        Me.GroupBox6.Controls.Add(Me.TextBoxAccelAccelerationY)
        Me.GroupBox6.Controls.Add(Me.TextBoxAccelAccelerationX)
        Me.GroupBox6.Controls.Add(Me.TextBoxAccelInterruptStatus)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox6.Location = New System.Drawing.Point(530, 254)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox6.Size = New System.Drawing.Size(194, 159)
        Me.GroupBox6.TabIndex = 155
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "ACCEL"
        '
        'ButtonAccelAcceleration
        '
        Me.ButtonAccelAcceleration.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAccelAcceleration.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAccelAcceleration.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAccelAcceleration.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAccelAcceleration.Location = New System.Drawing.Point(10, 89)
        Me.ButtonAccelAcceleration.Name = "ButtonAccelAcceleration"
        Me.ButtonAccelAcceleration.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAccelAcceleration.Size = New System.Drawing.Size(94, 19)
        Me.ButtonAccelAcceleration.TabIndex = 48
        Me.ButtonAccelAcceleration.Text = "Acceleration"
        Me.ButtonAccelAcceleration.UseVisualStyleBackColor = False
        '
        'ButtonAccelInterruptStatus
        '
        Me.ButtonAccelInterruptStatus.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAccelInterruptStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAccelInterruptStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAccelInterruptStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAccelInterruptStatus.Location = New System.Drawing.Point(10, 71)
        Me.ButtonAccelInterruptStatus.Name = "ButtonAccelInterruptStatus"
        Me.ButtonAccelInterruptStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAccelInterruptStatus.Size = New System.Drawing.Size(94, 19)
        Me.ButtonAccelInterruptStatus.TabIndex = 47
        Me.ButtonAccelInterruptStatus.Text = "Interrupt Status"
        Me.ButtonAccelInterruptStatus.UseVisualStyleBackColor = False
        '
        'ButtonAccelExitTestMode
        '
        Me.ButtonAccelExitTestMode.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAccelExitTestMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAccelExitTestMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAccelExitTestMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAccelExitTestMode.Location = New System.Drawing.Point(10, 53)
        Me.ButtonAccelExitTestMode.Name = "ButtonAccelExitTestMode"
        Me.ButtonAccelExitTestMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAccelExitTestMode.Size = New System.Drawing.Size(94, 19)
        Me.ButtonAccelExitTestMode.TabIndex = 45
        Me.ButtonAccelExitTestMode.Text = "Exit Test Mode"
        Me.ButtonAccelExitTestMode.UseVisualStyleBackColor = False
        '
        'ButtonAccelSensTestMode
        '
        Me.ButtonAccelSensTestMode.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAccelSensTestMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAccelSensTestMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAccelSensTestMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAccelSensTestMode.Location = New System.Drawing.Point(10, 35)
        Me.ButtonAccelSensTestMode.Name = "ButtonAccelSensTestMode"
        Me.ButtonAccelSensTestMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAccelSensTestMode.Size = New System.Drawing.Size(94, 19)
        Me.ButtonAccelSensTestMode.TabIndex = 44
        Me.ButtonAccelSensTestMode.Text = "Sens. Test Mode"
        Me.ButtonAccelSensTestMode.UseVisualStyleBackColor = False
        '
        'ButtonAccelIntTestMode
        '
        Me.ButtonAccelIntTestMode.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAccelIntTestMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAccelIntTestMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAccelIntTestMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAccelIntTestMode.Location = New System.Drawing.Point(10, 17)
        Me.ButtonAccelIntTestMode.Name = "ButtonAccelIntTestMode"
        Me.ButtonAccelIntTestMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAccelIntTestMode.Size = New System.Drawing.Size(94, 19)
        Me.ButtonAccelIntTestMode.TabIndex = 52
        Me.ButtonAccelIntTestMode.Text = "Int. Test Mode"
        Me.ButtonAccelIntTestMode.UseVisualStyleBackColor = False
        '
        'TextBoxAccelAccelerationZ
        '
        Me.TextBoxAccelAccelerationZ.AcceptsReturn = True
        Me.TextBoxAccelAccelerationZ.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxAccelAccelerationZ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAccelAccelerationZ.Enabled = False
        Me.TextBoxAccelAccelerationZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAccelAccelerationZ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAccelAccelerationZ.Location = New System.Drawing.Point(107, 134)
        Me.TextBoxAccelAccelerationZ.MaxLength = 0
        Me.TextBoxAccelAccelerationZ.Name = "TextBoxAccelAccelerationZ"
        Me.TextBoxAccelAccelerationZ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxAccelAccelerationZ.Size = New System.Drawing.Size(81, 20)
        Me.TextBoxAccelAccelerationZ.TabIndex = 51
        '
        'TextBoxAccelAccelerationY
        '
        Me.TextBoxAccelAccelerationY.AcceptsReturn = True
        Me.TextBoxAccelAccelerationY.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxAccelAccelerationY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAccelAccelerationY.Enabled = False
        Me.TextBoxAccelAccelerationY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAccelAccelerationY.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAccelAccelerationY.Location = New System.Drawing.Point(107, 113)
        Me.TextBoxAccelAccelerationY.MaxLength = 0
        Me.TextBoxAccelAccelerationY.Name = "TextBoxAccelAccelerationY"
        Me.TextBoxAccelAccelerationY.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxAccelAccelerationY.Size = New System.Drawing.Size(81, 20)
        Me.TextBoxAccelAccelerationY.TabIndex = 50
        '
        'TextBoxAccelAccelerationX
        '
        Me.TextBoxAccelAccelerationX.AcceptsReturn = True
        Me.TextBoxAccelAccelerationX.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxAccelAccelerationX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAccelAccelerationX.Enabled = False
        Me.TextBoxAccelAccelerationX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAccelAccelerationX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAccelAccelerationX.Location = New System.Drawing.Point(107, 92)
        Me.TextBoxAccelAccelerationX.MaxLength = 0
        Me.TextBoxAccelAccelerationX.Name = "TextBoxAccelAccelerationX"
        Me.TextBoxAccelAccelerationX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxAccelAccelerationX.Size = New System.Drawing.Size(81, 20)
        Me.TextBoxAccelAccelerationX.TabIndex = 49
        '
        'TextBoxAccelInterruptStatus
        '
        Me.TextBoxAccelInterruptStatus.AcceptsReturn = True
        Me.TextBoxAccelInterruptStatus.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxAccelInterruptStatus.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAccelInterruptStatus.Enabled = False
        Me.TextBoxAccelInterruptStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAccelInterruptStatus.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAccelInterruptStatus.Location = New System.Drawing.Point(107, 70)
        Me.TextBoxAccelInterruptStatus.MaxLength = 0
        Me.TextBoxAccelInterruptStatus.Name = "TextBoxAccelInterruptStatus"
        Me.TextBoxAccelInterruptStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxAccelInterruptStatus.Size = New System.Drawing.Size(81, 20)
        Me.TextBoxAccelInterruptStatus.TabIndex = 46
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelD24)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelD24)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelD23)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelD23)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelD22)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelD22)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelD21)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelD21)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelS24)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelS24)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelS23)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelS23)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelS22)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelS22)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelS21)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelS21)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelD20)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelD20)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelS20)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelS20)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelD19)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelD19)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelD18)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelD18)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelD17)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelD17)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelD16)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelD16)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelS19)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelS19)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelS18)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelS18)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelS17)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelS17)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelS16)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelS16)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelD15)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelD15)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelS15)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelS15)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelD14)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelD14)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelD13)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelD13)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelD12)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelD12)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelD11)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelD11)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelS14)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelS14)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelS13)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelS13)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelS12)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelS12)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelS11)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelS11)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelD10)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelD10)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelS10)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelS10)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelD9)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelD9)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelD8)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelD8)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelD7)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelD7)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelD6)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelD6)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelS9)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelS9)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelS8)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelS8)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelS7)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelS7)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelS6)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelS6)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelD5)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelD5)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelS5)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelS5)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelD4)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelD4)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelD3)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelD3)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelD2)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelD2)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelD1)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelD1)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelS4)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelS4)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelS3)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelS3)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelS2)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelS2)
        Me.GroupBox7.Controls.Add(Me.TextBoxTSBSignalLevelS1)
        Me.GroupBox7.Controls.Add(Me.LabelTSBSignalLevelS1)
        Me.GroupBox7.Controls.Add(Me.ButtonTSBSignalLevelRead)
        Me.GroupBox7.Controls.Add(Me.ButtonTSBSignalLevelWrite)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox7.Location = New System.Drawing.Point(734, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox7.Size = New System.Drawing.Size(168, 459)
        Me.GroupBox7.TabIndex = 156
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "TSB_SIGNAL_LEVEL"
        '
        'TextBoxTSBSignalLevelD24
        '
        Me.TextBoxTSBSignalLevelD24.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelD24.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelD24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelD24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTSBSignalLevelD24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelD24.Location = New System.Drawing.Point(112, 431)
        Me.TextBoxTSBSignalLevelD24.MaxLength = 4
        Me.TextBoxTSBSignalLevelD24.Name = "TextBoxTSBSignalLevelD24"
        Me.TextBoxTSBSignalLevelD24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTSBSignalLevelD24.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTSBSignalLevelD24.TabIndex = 114
        Me.TextBoxTSBSignalLevelD24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTSBSignalLevelD24
        '
        Me.LabelTSBSignalLevelD24.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTSBSignalLevelD24.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTSBSignalLevelD24.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSBSignalLevelD24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTSBSignalLevelD24.Location = New System.Drawing.Point(84, 431)
        Me.LabelTSBSignalLevelD24.Name = "LabelTSBSignalLevelD24"
        Me.LabelTSBSignalLevelD24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTSBSignalLevelD24.Size = New System.Drawing.Size(30, 17)
        Me.LabelTSBSignalLevelD24.TabIndex = 115
        Me.LabelTSBSignalLevelD24.Text = "D24:"
        Me.LabelTSBSignalLevelD24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTSBSignalLevelD23
        '
        Me.TextBoxTSBSignalLevelD23.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelD23.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelD23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelD23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTSBSignalLevelD23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelD23.Location = New System.Drawing.Point(112, 415)
        Me.TextBoxTSBSignalLevelD23.MaxLength = 4
        Me.TextBoxTSBSignalLevelD23.Name = "TextBoxTSBSignalLevelD23"
        Me.TextBoxTSBSignalLevelD23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTSBSignalLevelD23.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTSBSignalLevelD23.TabIndex = 112
        Me.TextBoxTSBSignalLevelD23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTSBSignalLevelD23
        '
        Me.LabelTSBSignalLevelD23.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTSBSignalLevelD23.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTSBSignalLevelD23.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSBSignalLevelD23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTSBSignalLevelD23.Location = New System.Drawing.Point(84, 415)
        Me.LabelTSBSignalLevelD23.Name = "LabelTSBSignalLevelD23"
        Me.LabelTSBSignalLevelD23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTSBSignalLevelD23.Size = New System.Drawing.Size(30, 17)
        Me.LabelTSBSignalLevelD23.TabIndex = 113
        Me.LabelTSBSignalLevelD23.Text = "D23:"
        Me.LabelTSBSignalLevelD23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTSBSignalLevelD22
        '
        Me.TextBoxTSBSignalLevelD22.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelD22.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelD22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelD22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTSBSignalLevelD22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelD22.Location = New System.Drawing.Point(112, 399)
        Me.TextBoxTSBSignalLevelD22.MaxLength = 4
        Me.TextBoxTSBSignalLevelD22.Name = "TextBoxTSBSignalLevelD22"
        Me.TextBoxTSBSignalLevelD22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTSBSignalLevelD22.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTSBSignalLevelD22.TabIndex = 110
        Me.TextBoxTSBSignalLevelD22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTSBSignalLevelD22
        '
        Me.LabelTSBSignalLevelD22.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTSBSignalLevelD22.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTSBSignalLevelD22.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSBSignalLevelD22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTSBSignalLevelD22.Location = New System.Drawing.Point(84, 399)
        Me.LabelTSBSignalLevelD22.Name = "LabelTSBSignalLevelD22"
        Me.LabelTSBSignalLevelD22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTSBSignalLevelD22.Size = New System.Drawing.Size(30, 17)
        Me.LabelTSBSignalLevelD22.TabIndex = 111
        Me.LabelTSBSignalLevelD22.Text = "D22:"
        Me.LabelTSBSignalLevelD22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTSBSignalLevelD21
        '
        Me.TextBoxTSBSignalLevelD21.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelD21.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelD21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelD21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTSBSignalLevelD21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelD21.Location = New System.Drawing.Point(112, 383)
        Me.TextBoxTSBSignalLevelD21.MaxLength = 4
        Me.TextBoxTSBSignalLevelD21.Name = "TextBoxTSBSignalLevelD21"
        Me.TextBoxTSBSignalLevelD21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTSBSignalLevelD21.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTSBSignalLevelD21.TabIndex = 108
        Me.TextBoxTSBSignalLevelD21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTSBSignalLevelD21
        '
        Me.LabelTSBSignalLevelD21.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTSBSignalLevelD21.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTSBSignalLevelD21.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSBSignalLevelD21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTSBSignalLevelD21.Location = New System.Drawing.Point(84, 383)
        Me.LabelTSBSignalLevelD21.Name = "LabelTSBSignalLevelD21"
        Me.LabelTSBSignalLevelD21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTSBSignalLevelD21.Size = New System.Drawing.Size(30, 17)
        Me.LabelTSBSignalLevelD21.TabIndex = 109
        Me.LabelTSBSignalLevelD21.Text = "D21:"
        Me.LabelTSBSignalLevelD21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTSBSignalLevelS24
        '
        Me.TextBoxTSBSignalLevelS24.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelS24.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelS24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelS24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTSBSignalLevelS24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelS24.Location = New System.Drawing.Point(32, 431)
        Me.TextBoxTSBSignalLevelS24.MaxLength = 4
        Me.TextBoxTSBSignalLevelS24.Name = "TextBoxTSBSignalLevelS24"
        Me.TextBoxTSBSignalLevelS24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTSBSignalLevelS24.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTSBSignalLevelS24.TabIndex = 106
        Me.TextBoxTSBSignalLevelS24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTSBSignalLevelS24
        '
        Me.LabelTSBSignalLevelS24.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTSBSignalLevelS24.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTSBSignalLevelS24.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSBSignalLevelS24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTSBSignalLevelS24.Location = New System.Drawing.Point(4, 431)
        Me.LabelTSBSignalLevelS24.Name = "LabelTSBSignalLevelS24"
        Me.LabelTSBSignalLevelS24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTSBSignalLevelS24.Size = New System.Drawing.Size(29, 17)
        Me.LabelTSBSignalLevelS24.TabIndex = 107
        Me.LabelTSBSignalLevelS24.Text = "S24:"
        Me.LabelTSBSignalLevelS24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTSBSignalLevelS23
        '
        Me.TextBoxTSBSignalLevelS23.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelS23.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelS23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelS23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

    End Sub
End Class
