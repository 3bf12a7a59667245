<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCDMA1X_FTM20
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents frmAudioPath As System.Windows.Forms.GroupBox
    Public WithEvents ButtonAudioPath As System.Windows.Forms.Button
    Public WithEvents ComboAudioPath As System.Windows.Forms.ComboBox
    Public WithEvents ButtonPlayTonesStop As System.Windows.Forms.Button
    Public WithEvents ButtonPlayTonesStart As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPlayTonesHiFreq As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPlayTonesLoFreq As System.Windows.Forms.TextBox
    Public WithEvents GroupBoxAPToneGenerator As System.Windows.Forms.GroupBox
    Public WithEvents frmAudioLevel As System.Windows.Forms.GroupBox
    Friend WithEvents UpDownVolume As System.Windows.Forms.NumericUpDown
    Public WithEvents ButtonSetVolume As System.Windows.Forms.Button
    Public WithEvents frmTxST As System.Windows.Forms.GroupBox
    Public WithEvents ButtonDSPLoopbackOff As System.Windows.Forms.Button
    Public WithEvents ButtonDSPLoopbackOn As System.Windows.Forms.Button
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonPCMLoopbackOff As System.Windows.Forms.Button
    Public WithEvents ButtonPCMLoopbackOn As System.Windows.Forms.Button
    Public WithEvents ComboBoxPlayTonesPlayMethod As System.Windows.Forms.ComboBox
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonNSControlOff As System.Windows.Forms.Button
    Public WithEvents ButtonNSControlOn As System.Windows.Forms.Button
    Public WithEvents frmSetTxDTMFLevel As System.Windows.Forms.GroupBox
    Public WithEvents ButtonPCMEnable As System.Windows.Forms.Button
    Public WithEvents TextBoxPCMEnableNumPCMBuffers As System.Windows.Forms.TextBox
    Public WithEvents lblTxDTMFLevel As System.Windows.Forms.Label
    Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonPCMDisable As System.Windows.Forms.Button
    Public WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonMicGainOffset As System.Windows.Forms.Button
    Public WithEvents TextBoxMicGainOffset As System.Windows.Forms.TextBox
    Public WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMP3Filename As System.Windows.Forms.TextBox
    Public WithEvents ButtonPlayMP3Stop As System.Windows.Forms.Button
    Public WithEvents ButtonPlayMP3Start As System.Windows.Forms.Button
    Public WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxGetPCMSamplesData As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxGetPCMSamplesDatasize As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxGetPCMSamplesDataoffset As System.Windows.Forms.TextBox
    Public WithEvents ButtonGetPCMSamples As System.Windows.Forms.Button
    Public WithEvents Label3 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.frmAudioPath = New System.Windows.Forms.GroupBox
        Me.ComboAudioPath = New System.Windows.Forms.ComboBox
        Me.ButtonAudioPath = New System.Windows.Forms.Button
        Me.GroupBoxAPToneGenerator = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxPlayTonesLoFreq = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBoxPlayTonesHiFreq = New System.Windows.Forms.TextBox
        Me.ButtonPlayTonesStop = New System.Windows.Forms.Button
        Me.ButtonPlayTonesStart = New System.Windows.Forms.Button
        Me.frmAudioLevel = New System.Windows.Forms.GroupBox
        Me.UpDownVolume = New System.Windows.Forms.NumericUpDown
        Me.ButtonSetVolume = New System.Windows.Forms.Button
        Me.frmTxST = New System.Windows.Forms.GroupBox
        Me.ButtonDSPLoopbackOff = New System.Windows.Forms.Button
        Me.ButtonDSPLoopbackOn = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ButtonPCMLoopbackOff = New System.Windows.Forms.Button
        Me.ButtonPCMLoopbackOn = New System.Windows.Forms.Button
        Me.ComboBoxPlayTonesPlayMethod = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ButtonNSControlOff = New System.Windows.Forms.Button
        Me.ButtonNSControlOn = New System.Windows.Forms.Button
        Me.frmSetTxDTMFLevel = New System.Windows.Forms.GroupBox
        Me.ButtonPCMEnable = New System.Windows.Forms.Button
        Me.TextBoxPCMEnableNumPCMBuffers = New System.Windows.Forms.TextBox
        Me.lblTxDTMFLevel = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ButtonPCMDisable = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.ButtonMicGainOffset = New System.Windows.Forms.Button
        Me.TextBoxMicGainOffset = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.ButtonPlayMP3Stop = New System.Windows.Forms.Button
        Me.ButtonPlayMP3Start = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBoxMP3Filename = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBoxGetPCMSamplesDatasize = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBoxGetPCMSamplesDataoffset = New System.Windows.Forms.TextBox
        Me.ButtonGetPCMSamples = New System.Windows.Forms.Button
        Me.TextBoxGetPCMSamplesData = New System.Windows.Forms.TextBox
        Me.frmAudioPath.SuspendLayout()
        Me.GroupBoxAPToneGenerator.SuspendLayout()
        Me.frmAudioLevel.SuspendLayout()
        CType(Me.UpDownVolume, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmTxST.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.frmSetTxDTMFLevel.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'frmAudioPath
        '
        Me.frmAudioPath.BackColor = System.Drawing.SystemColors.Control
        Me.frmAudioPath.Controls.Add(Me.ComboAudioPath)
        Me.frmAudioPath.Controls.Add(Me.ButtonAudioPath)
        Me.frmAudioPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAudioPath.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAudioPath.Location = New System.Drawing.Point(12, 12)
        Me.frmAudioPath.Name = "frmAudioPath"
        Me.frmAudioPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAudioPath.Size = New System.Drawing.Size(176, 72)
        Me.frmAudioPath.TabIndex = 144
        Me.frmAudioPath.TabStop = False
        Me.frmAudioPath.Text = "Set Path"
        '
        'ComboAudioPath
        '
        Me.ComboAudioPath.BackColor = System.Drawing.SystemColors.Window
        Me.ComboAudioPath.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboAudioPath.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboAudioPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboAudioPath.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboAudioPath.Items.AddRange(New Object() {"0000 - Handset", "0001 - Handsfree kit", "0002 - Mono headset", "0003 - Stereo headset", "0004 - Analog Handsfree kit", "0005 - Stereo DAC", "0006 - Speaker phone", "0007 - TTY Handsfree kit", "0008 - TTY headset", "0009 - TTY VCO", "000A - TTY HCO", "000B - BT intercom", "000C - BT headset", "000D - BT local audio", "000E - USB audio", "FFFF - Manual Entry"})
        Me.ComboAudioPath.Location = New System.Drawing.Point(8, 16)
        Me.ComboAudioPath.Name = "ComboAudioPath"
        Me.ComboAudioPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboAudioPath.Size = New System.Drawing.Size(160, 21)
        Me.ComboAudioPath.TabIndex = 153
        '
        'ButtonAudioPath
        '
        Me.ButtonAudioPath.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAudioPath.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAudioPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAudioPath.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAudioPath.Location = New System.Drawing.Point(8, 48)
        Me.ButtonAudioPath.Name = "ButtonAudioPath"
        Me.ButtonAudioPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAudioPath.Size = New System.Drawing.Size(77, 19)
        Me.ButtonAudioPath.TabIndex = 42
        Me.ButtonAudioPath.Text = "Execute"
        Me.ButtonAudioPath.UseVisualStyleBackColor = False
        '
        'GroupBoxAPToneGenerator
        '
        Me.GroupBoxAPToneGenerator.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxAPToneGenerator.Controls.Add(Me.ComboBoxPlayTonesPlayMethod)
        Me.GroupBoxAPToneGenerator.Controls.Add(Me.Label2)
        Me.GroupBoxAPToneGenerator.Controls.Add(Me.TextBoxPlayTonesLoFreq)
        Me.GroupBoxAPToneGenerator.Controls.Add(Me.Label1)
        Me.GroupBoxAPToneGenerator.Controls.Add(Me.TextBoxPlayTonesHiFreq)
        Me.GroupBoxAPToneGenerator.Controls.Add(Me.ButtonPlayTonesStop)
        Me.GroupBoxAPToneGenerator.Controls.Add(Me.ButtonPlayTonesStart)
        Me.GroupBoxAPToneGenerator.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxAPToneGenerator.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxAPToneGenerator.Location = New System.Drawing.Point(12, 235)
        Me.GroupBoxAPToneGenerator.Name = "GroupBoxAPToneGenerator"
        Me.GroupBoxAPToneGenerator.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxAPToneGenerator.Size = New System.Drawing.Size(176, 112)
        Me.GroupBoxAPToneGenerator.TabIndex = 174
        Me.GroupBoxAPToneGenerator.TabStop = False
        Me.GroupBoxAPToneGenerator.Text = "Play Tones"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(11, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 16)
        Me.Label2.TabIndex = 158
        Me.Label2.Text = "Lo Freq (Dec):"
        '
        'TextBoxPlayTonesLoFreq
        '
        Me.TextBoxPlayTonesLoFreq.Location = New System.Drawing.Point(91, 35)
        Me.TextBoxPlayTonesLoFreq.Name = "TextBoxPlayTonesLoFreq"
        Me.TextBoxPlayTonesLoFreq.Size = New System.Drawing.Size(72, 18)
        Me.TextBoxPlayTonesLoFreq.TabIndex = 157
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(13, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 16)
        Me.Label1.TabIndex = 156
        Me.Label1.Text = "Hi Freq (Dec):"
        '
        'TextBoxPlayTonesHiFreq
        '
        Me.TextBoxPlayTonesHiFreq.Location = New System.Drawing.Point(91, 16)
        Me.TextBoxPlayTonesHiFreq.Name = "TextBoxPlayTonesHiFreq"
        Me.TextBoxPlayTonesHiFreq.Size = New System.Drawing.Size(72, 18)
        Me.TextBoxPlayTonesHiFreq.TabIndex = 155
        '
        'ButtonPlayTonesStop
        '
        Me.ButtonPlayTonesStop.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonPlayTonesStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonPlayTonesStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPlayTonesStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonPlayTonesStop.Location = New System.Drawing.Point(88, 84)
        Me.ButtonPlayTonesStop.Name = "ButtonPlayTonesStop"
        Me.ButtonPlayTonesStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonPlayTonesStop.Size = New System.Drawing.Size(77, 19)
        Me.ButtonPlayTonesStop.TabIndex = 154
        Me.ButtonPlayTonesStop.Text = "Stop"
        Me.ButtonPlayTonesStop.UseVisualStyleBackColor = False
        '
        'ButtonPlayTonesStart
        '
        Me.ButtonPlayTonesStart.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonPlayTonesStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonPlayTonesStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPlayTonesStart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonPlayTonesStart.Location = New System.Drawing.Point(8, 84)
        Me.ButtonPlayTonesStart.Name = "ButtonPlayTonesStart"
        Me.ButtonPlayTonesStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonPlayTonesStart.Size = New System.Drawing.Size(77, 19)
        Me.ButtonPlayTonesStart.TabIndex = 42
        Me.ButtonPlayTonesStart.Text = "Start"
        Me.ButtonPlayTonesStart.UseVisualStyleBackColor = False
        '
        'frmAudioLevel
        '
        Me.frmAudioLevel.BackColor = System.Drawing.SystemColors.Control
        Me.frmAudioLevel.Controls.Add(Me.UpDownVolume)
        Me.frmAudioLevel.Controls.Add(Me.ButtonSetVolume)
        Me.frmAudioLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmAudioLevel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmAudioLevel.Location = New System.Drawing.Point(12, 90)
        Me.frmAudioLevel.Name = "frmAudioLevel"
        Me.frmAudioLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmAudioLevel.Size = New System.Drawing.Size(80, 64)
        Me.frmAudioLevel.TabIndex = 177
        Me.frmAudioLevel.TabStop = False
        Me.frmAudioLevel.Text = "Set Volume"
        Me.frmAudioLevel.Visible = False
        '
        'UpDownVolume
        '
        Me.UpDownVolume.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpDownVolume.Location = New System.Drawing.Point(16, 16)
        Me.UpDownVolume.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.UpDownVolume.Name = "UpDownVolume"
        Me.UpDownVolume.Size = New System.Drawing.Size(40, 20)
        Me.UpDownVolume.TabIndex = 100
        Me.UpDownVolume.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UpDownVolume.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'ButtonSetVolume
        '
        Me.ButtonSetVolume.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSetVolume.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSetVolume.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSetVolume.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSetVolume.Location = New System.Drawing.Point(16, 40)
        Me.ButtonSetVolume.Name = "ButtonSetVolume"
        Me.ButtonSetVolume.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonSetVolume.Size = New System.Drawing.Size(39, 19)
        Me.ButtonSetVolume.TabIndex = 96
        Me.ButtonSetVolume.Text = "Set"
        Me.ButtonSetVolume.UseVisualStyleBackColor = False
        '
        'frmTxST
        '
        Me.frmTxST.BackColor = System.Drawing.SystemColors.Control
        Me.frmTxST.Controls.Add(Me.ButtonDSPLoopbackOff)
        Me.frmTxST.Controls.Add(Me.ButtonDSPLoopbackOn)
        Me.frmTxST.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTxST.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTxST.Location = New System.Drawing.Point(12, 165)
        Me.frmTxST.Name = "frmTxST"
        Me.frmTxST.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTxST.Size = New System.Drawing.Size(98, 64)
        Me.frmTxST.TabIndex = 178
        Me.frmTxST.TabStop = False
        Me.frmTxST.Text = "DSP Loopback"
        '
        'ButtonDSPLoopbackOff
        '
        Me.ButtonDSPLoopbackOff.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonDSPLoopbackOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonDSPLoopbackOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDSPLoopbackOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonDSPLoopbackOff.Location = New System.Drawing.Point(15, 34)
        Me.ButtonDSPLoopbackOff.Name = "ButtonDSPLoopbackOff"
        Me.ButtonDSPLoopbackOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonDSPLoopbackOff.Size = New System.Drawing.Size(57, 19)
        Me.ButtonDSPLoopbackOff.TabIndex = 4
        Me.ButtonDSPLoopbackOff.Text = "Off"
        Me.ButtonDSPLoopbackOff.UseVisualStyleBackColor = False
        '
        'ButtonDSPLoopbackOn
        '
        Me.ButtonDSPLoopbackOn.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonDSPLoopbackOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonDSPLoopbackOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDSPLoopbackOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonDSPLoopbackOn.Location = New System.Drawing.Point(15, 16)
        Me.ButtonDSPLoopbackOn.Name = "ButtonDSPLoopbackOn"
        Me.ButtonDSPLoopbackOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonDSPLoopbackOn.Size = New System.Drawing.Size(57, 19)
        Me.ButtonDSPLoopbackOn.TabIndex = 5
        Me.ButtonDSPLoopbackOn.Text = "On"
        Me.ButtonDSPLoopbackOn.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.ButtonPCMLoopbackOff)
        Me.GroupBox1.Controls.Add(Me.ButtonPCMLoopbackOn)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(116, 165)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(98, 64)
        Me.GroupBox1.TabIndex = 179
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "PCM Loopback"
        '
        'ButtonPCMLoopbackOff
        '
        Me.ButtonPCMLoopbackOff.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonPCMLoopbackOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonPCMLoopbackOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPCMLoopbackOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonPCMLoopbackOff.Location = New System.Drawing.Point(15, 34)
        Me.ButtonPCMLoopbackOff.Name = "ButtonPCMLoopbackOff"
        Me.ButtonPCMLoopbackOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonPCMLoopbackOff.Size = New System.Drawing.Size(57, 19)
        Me.ButtonPCMLoopbackOff.TabIndex = 4
        Me.ButtonPCMLoopbackOff.Text = "Off"
        Me.ButtonPCMLoopbackOff.UseVisualStyleBackColor = False
        '
        'ButtonPCMLoopbackOn
        '
        Me.ButtonPCMLoopbackOn.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonPCMLoopbackOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonPCMLoopbackOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPCMLoopbackOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonPCMLoopbackOn.Location = New System.Drawing.Point(15, 16)
        Me.ButtonPCMLoopbackOn.Name = "ButtonPCMLoopbackOn"
        Me.ButtonPCMLoopbackOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonPCMLoopbackOn.Size = New System.Drawing.Size(57, 19)
        Me.ButtonPCMLoopbackOn.TabIndex = 5
        Me.ButtonPCMLoopbackOn.Text = "On"
        Me.ButtonPCMLoopbackOn.UseVisualStyleBackColor = False
        '
        'ComboBoxPlayTonesPlayMethod
        '
        Me.ComboBoxPlayTonesPlayMethod.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxPlayTonesPlayMethod.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxPlayTonesPlayMethod.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxPlayTonesPlayMethod.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxPlayTonesPlayMethod.Items.AddRange(New Object() {"0000 - Voice", "0001 - Keybeep", "0002 - Message (ringer or voice)", "0003 - Ringer", "0004 - Click", "0005 - MIDI", "0006 - AUX"})
        Me.ComboBoxPlayTonesPlayMethod.Location = New System.Drawing.Point(8, 57)
        Me.ComboBoxPlayTonesPlayMethod.Name = "ComboBoxPlayTonesPlayMethod"
        Me.ComboBoxPlayTonesPlayMethod.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxPlayTonesPlayMethod.Size = New System.Drawing.Size(160, 21)
        Me.ComboBoxPlayTonesPlayMethod.TabIndex = 160
        Me.ComboBoxPlayTonesPlayMethod.Text = "Select Play Method"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Controls.Add(Me.ButtonNSControlOff)
        Me.GroupBox2.Controls.Add(Me.ButtonNSControlOn)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(220, 165)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(98, 64)
        Me.GroupBox2.TabIndex = 180
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "NS Control"
        '
        'ButtonNSControlOff
        '
        Me.ButtonNSControlOff.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonNSControlOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonNSControlOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNSControlOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonNSControlOff.Location = New System.Drawing.Point(15, 34)
        Me.ButtonNSControlOff.Name = "ButtonNSControlOff"
        Me.ButtonNSControlOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonNSControlOff.Size = New System.Drawing.Size(57, 19)
        Me.ButtonNSControlOff.TabIndex = 4
        Me.ButtonNSControlOff.Text = "Off"
        Me.ButtonNSControlOff.UseVisualStyleBackColor = False
        '
        'ButtonNSControlOn
        '
        Me.ButtonNSControlOn.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonNSControlOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonNSControlOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNSControlOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonNSControlOn.Location = New System.Drawing.Point(15, 16)
        Me.ButtonNSControlOn.Name = "ButtonNSControlOn"
        Me.ButtonNSControlOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonNSControlOn.Size = New System.Drawing.Size(57, 19)
        Me.ButtonNSControlOn.TabIndex = 5
        Me.ButtonNSControlOn.Text = "On"
        Me.ButtonNSControlOn.UseVisualStyleBackColor = False
        '
        'frmSetTxDTMFLevel
        '
        Me.frmSetTxDTMFLevel.BackColor = System.Drawing.SystemColors.Control
        Me.frmSetTxDTMFLevel.Controls.Add(Me.ButtonPCMEnable)
        Me.frmSetTxDTMFLevel.Controls.Add(Me.TextBoxPCMEnableNumPCMBuffers)
        Me.frmSetTxDTMFLevel.Controls.Add(Me.lblTxDTMFLevel)
        Me.frmSetTxDTMFLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSetTxDTMFLevel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSetTxDTMFLevel.Location = New System.Drawing.Point(194, 235)
        Me.frmSetTxDTMFLevel.Name = "frmSetTxDTMFLevel"
        Me.frmSetTxDTMFLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSetTxDTMFLevel.Size = New System.Drawing.Size(133, 68)
        Me.frmSetTxDTMFLevel.TabIndex = 181
        Me.frmSetTxDTMFLevel.TabStop = False
        Me.frmSetTxDTMFLevel.Text = "PCM Enable"
        '
        'ButtonPCMEnable
        '
        Me.ButtonPCMEnable.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonPCMEnable.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonPCMEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPCMEnable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonPCMEnable.Location = New System.Drawing.Point(16, 24)
        Me.ButtonPCMEnable.Name = "ButtonPCMEnable"
        Me.ButtonPCMEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonPCMEnable.Size = New System.Drawing.Size(33, 19)
        Me.ButtonPCMEnable.TabIndex = 51
        Me.ButtonPCMEnable.Text = "Set"
        Me.ButtonPCMEnable.UseVisualStyleBackColor = False
        '
        'TextBoxPCMEnableNumPCMBuffers
        '
        Me.TextBoxPCMEnableNumPCMBuffers.AcceptsReturn = True
        Me.TextBoxPCMEnableNumPCMBuffers.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxPCMEnableNumPCMBuffers.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxPCMEnableNumPCMBuffers.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPCMEnableNumPCMBuffers.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxPCMEnableNumPCMBuffers.Location = New System.Drawing.Point(67, 42)
        Me.TextBoxPCMEnableNumPCMBuffers.MaxLength = 0
        Me.TextBoxPCMEnableNumPCMBuffers.Name = "TextBoxPCMEnableNumPCMBuffers"
        Me.TextBoxPCMEnableNumPCMBuffers.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxPCMEnableNumPCMBuffers.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxPCMEnableNumPCMBuffers.TabIndex = 50
        Me.TextBoxPCMEnableNumPCMBuffers.Text = "0"
        Me.TextBoxPCMEnableNumPCMBuffers.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTxDTMFLevel
        '
        Me.lblTxDTMFLevel.BackColor = System.Drawing.SystemColors.Control
        Me.lblTxDTMFLevel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTxDTMFLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTxDTMFLevel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTxDTMFLevel.Location = New System.Drawing.Point(64, 14)
        Me.lblTxDTMFLevel.Name = "lblTxDTMFLevel"
        Me.lblTxDTMFLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTxDTMFLevel.Size = New System.Drawing.Size(57, 29)
        Me.lblTxDTMFLevel.TabIndex = 52
        Me.lblTxDTMFLevel.Text = "Num PCM Buffers"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.ButtonPCMDisable)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(324, 165)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(98, 48)
        Me.GroupBox3.TabIndex = 182
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "PCM Disable"
        '
        'ButtonPCMDisable
        '
        Me.ButtonPCMDisable.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonPCMDisable.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonPCMDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPCMDisable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonPCMDisable.Location = New System.Drawing.Point(15, 16)
        Me.ButtonPCMDisable.Name = "ButtonPCMDisable"
        Me.ButtonPCMDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonPCMDisable.Size = New System.Drawing.Size(64, 19)
        Me.ButtonPCMDisable.TabIndex = 5
        Me.ButtonPCMDisable.Text = "Execute"
        Me.ButtonPCMDisable.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox4.Controls.Add(Me.ButtonMicGainOffset)
        Me.GroupBox4.Controls.Add(Me.TextBoxMicGainOffset)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(194, 309)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox4.Size = New System.Drawing.Size(133, 68)
        Me.GroupBox4.TabIndex = 183
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Mic Gain Offset"
        '
        'ButtonMicGainOffset
        '
        Me.ButtonMicGainOffset.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonMicGainOffset.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonMicGainOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMicGainOffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonMicGainOffset.Location = New System.Drawing.Point(16, 24)
        Me.ButtonMicGainOffset.Name = "ButtonMicGainOffset"
        Me.ButtonMicGainOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonMicGainOffset.Size = New System.Drawing.Size(33, 19)
        Me.ButtonMicGainOffset.TabIndex = 51
        Me.ButtonMicGainOffset.Text = "Set"
        Me.ButtonMicGainOffset.UseVisualStyleBackColor = False
        '
        'TextBoxMicGainOffset
        '
        Me.TextBoxMicGainOffset.AcceptsReturn = True
        Me.TextBoxMicGainOffset.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxMicGainOffset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxMicGainOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMicGainOffset.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxMicGainOffset.Location = New System.Drawing.Point(67, 42)
        Me.TextBoxMicGainOffset.MaxLength = 0
        Me.TextBoxMicGainOffset.Name = "TextBoxMicGainOffset"
        Me.TextBoxMicGainOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxMicGainOffset.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxMicGainOffset.TabIndex = 50
        Me.TextBoxMicGainOffset.Text = "0"
        Me.TextBoxMicGainOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(64, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(57, 29)
        Me.Label3.TabIndex = 52
        Me.Label3.Text = "Gain Offset"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.TextBoxMP3Filename)
        Me.GroupBox5.Controls.Add(Me.ButtonPlayMP3Stop)
        Me.GroupBox5.Controls.Add(Me.ButtonPlayMP3Start)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(12, 379)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox5.Size = New System.Drawing.Size(176, 84)
        Me.GroupBox5.TabIndex = 184
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Play MP3"
        '
        'ButtonPlayMP3Stop
        '
        Me.ButtonPlayMP3Stop.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonPlayMP3Stop.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonPlayMP3Stop.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPlayMP3Stop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonPlayMP3Stop.Location = New System.Drawing.Point(88, 57)
        Me.ButtonPlayMP3Stop.Name = "ButtonPlayMP3Stop"
        Me.ButtonPlayMP3Stop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonPlayMP3Stop.Size = New System.Drawing.Size(77, 19)
        Me.ButtonPlayMP3Stop.TabIndex = 154
        Me.ButtonPlayMP3Stop.Text = "Stop"
        Me.ButtonPlayMP3Stop.UseVisualStyleBackColor = False
        '
        'ButtonPlayMP3Start
        '
        Me.ButtonPlayMP3Start.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonPlayMP3Start.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonPlayMP3Start.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPlayMP3Start.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonPlayMP3Start.Location = New System.Drawing.Point(8, 57)
        Me.ButtonPlayMP3Start.Name = "ButtonPlayMP3Start"
        Me.ButtonPlayMP3Start.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonPlayMP3Start.Size = New System.Drawing.Size(77, 19)
        Me.ButtonPlayMP3Start.TabIndex = 42
        Me.ButtonPlayMP3Start.Text = "Start"
        Me.ButtonPlayMP3Start.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 16)
        Me.Label4.TabIndex = 158
        Me.Label4.Text = "Filename:"
        '
        'TextBoxMP3Filename
        '
        Me.TextBoxMP3Filename.Location = New System.Drawing.Point(6, 33)
        Me.TextBoxMP3Filename.Name = "TextBoxMP3Filename"
        Me.TextBoxMP3Filename.Size = New System.Drawing.Size(164, 18)
        Me.TextBoxMP3Filename.TabIndex = 157
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox6.Controls.Add(Me.TextBoxGetPCMSamplesData)
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.GroupBox6.Controls.Add(Me.TextBoxGetPCMSamplesDatasize)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.TextBoxGetPCMSamplesDataoffset)
        Me.GroupBox6.Controls.Add(Me.ButtonGetPCMSamples)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox6.Location = New System.Drawing.Point(194, 383)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox6.Size = New System.Drawing.Size(176, 112)
        Me.GroupBox6.TabIndex = 185
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Get PCM Samples"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(11, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 16)
        Me.Label5.TabIndex = 158
        Me.Label5.Text = "Data size (dec):"
        '
        'TextBoxGetPCMSamplesDatasize
        '
        Me.TextBoxGetPCMSamplesDatasize.Location = New System.Drawing.Point(100, 35)
        Me.TextBoxGetPCMSamplesDatasize.Name = "TextBoxGetPCMSamplesDatasize"
        Me.TextBoxGetPCMSamplesDatasize.Size = New System.Drawing.Size(72, 18)
        Me.TextBoxGetPCMSamplesDatasize.TabIndex = 157
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(6, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(92, 16)
        Me.Label6.TabIndex = 156
        Me.Label6.Text = "Data offset (dec):"
        '
        'TextBoxGetPCMSamplesDataoffset
        '
        Me.TextBoxGetPCMSamplesDataoffset.Location = New System.Drawing.Point(100, 16)
        Me.TextBoxGetPCMSamplesDataoffset.Name = "TextBoxGetPCMSamplesDataoffset"
        Me.TextBoxGetPCMSamplesDataoffset.Size = New System.Drawing.Size(72, 18)
        Me.TextBoxGetPCMSamplesDataoffset.TabIndex = 155
        '
        'ButtonGetPCMSamples
        '
        Me.ButtonGetPCMSamples.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGetPCMSamples.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonGetPCMSamples.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGetPCMSamples.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonGetPCMSamples.Location = New System.Drawing.Point(41, 59)
        Me.ButtonGetPCMSamples.Name = "ButtonGetPCMSamples"
        Me.ButtonGetPCMSamples.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonGetPCMSamples.Size = New System.Drawing.Size(77, 19)
        Me.ButtonGetPCMSamples.TabIndex = 42
        Me.ButtonGetPCMSamples.Text = "Execute"
        Me.ButtonGetPCMSamples.UseVisualStyleBackColor = False
        '
        'TextBoxGetPCMSamplesData
        '
        Me.TextBoxGetPCMSamplesData.Location = New System.Drawing.Point(6, 84)
        Me.TextBoxGetPCMSamplesData.Name = "TextBoxGetPCMSamplesData"
        Me.TextBoxGetPCMSamplesData.Size = New System.Drawing.Size(164, 18)
        Me.TextBoxGetPCMSamplesData.TabIndex = 159
        '
        'FormCDMA1X_FTM20
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(913, 503)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.frmSetTxDTMFLevel)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.frmTxST)
        Me.Controls.Add(Me.frmAudioLevel)
        Me.Controls.Add(Me.GroupBoxAPToneGenerator)
        Me.Controls.Add(Me.frmAudioPath)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormCDMA1X_FTM20"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "FormCDMA1X_FTM20"
        Me.frmAudioPath.ResumeLayout(False)
        Me.GroupBoxAPToneGenerator.ResumeLayout(False)
        Me.GroupBoxAPToneGenerator.PerformLayout()
        Me.frmAudioLevel.ResumeLayout(False)
        CType(Me.UpDownVolume, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmTxST.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.frmSetTxDTMFLevel.ResumeLayout(False)
        Me.frmSetTxDTMFLevel.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
