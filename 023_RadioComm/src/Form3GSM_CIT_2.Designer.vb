<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3GSM_CIT_2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ButtonStopActiveAudio As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents CheckBoxAUDIORightChanMute As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxAUDIOLeftChanMute As System.Windows.Forms.CheckBox
    Public WithEvents ComboBoxAUDIOInput As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxAUDIOOutput As System.Windows.Forms.ComboBox
    Public WithEvents LabelAUD_PATHInput As System.Windows.Forms.Label
    Public WithEvents LabelAUD_PATHOutput As System.Windows.Forms.Label
    Friend WithEvents TextBoxAUDIOVolume As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents TextBoxAUDIOLevel4 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxAUDIOFreq4 As System.Windows.Forms.TextBox
    Public WithEvents RadioButtonAUDIO4Freqs As System.Windows.Forms.RadioButton
    Public WithEvents LabelAUDIOFrequency4 As System.Windows.Forms.Label
    Public WithEvents LabelAUDIOLevel4 As System.Windows.Forms.Label
    Public WithEvents LineAUDIO3 As System.Windows.Forms.Label
    Public WithEvents TextBoxAUDIOLevel3 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxAUDIOFreq3 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxAUDIOLevel2 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxAUDIOFreq2 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxAUDIOLevel1 As System.Windows.Forms.TextBox
    Public WithEvents TextBoxAUDIOFreq1 As System.Windows.Forms.TextBox
    Public WithEvents RadioButtonAUDIO3Freqs As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonAUDIO2Freqs As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonAUDIO1Freq As System.Windows.Forms.RadioButton
    Public WithEvents ButtonAUDIOStartToneGen As System.Windows.Forms.Button
    Public WithEvents LabelAUDIOFrequency3 As System.Windows.Forms.Label
    Public WithEvents LabelAUDIOFrequency2 As System.Windows.Forms.Label
    Public WithEvents LabelAUDIOFrequency1 As System.Windows.Forms.Label
    Public WithEvents LabelAUDIOLevel3 As System.Windows.Forms.Label
    Public WithEvents LabelAUDIOLevel2 As System.Windows.Forms.Label
    Public WithEvents LabelAUDIOLevel1 As System.Windows.Forms.Label
    Public WithEvents LineAUDIO1 As System.Windows.Forms.Label
    Public WithEvents LabelAUDIO As System.Windows.Forms.Label
    Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonAUDIOPlayMediaFile As System.Windows.Forms.Button
    Public WithEvents TextBoxAUDIOMediaFile As System.Windows.Forms.TextBox
    Public WithEvents LabelAUD_PLAY_MEDIA_FILE As System.Windows.Forms.Label
    Public WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonAUDIOStartLoopback As System.Windows.Forms.Button
    Friend WithEvents ComboBoxAUDIOLoopbackType As System.Windows.Forms.ComboBox
    Public WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxAUDIOSampleAudioData As System.Windows.Forms.TextBox
    Public WithEvents TextBoxAUDIOSampleAudioNumSamples As System.Windows.Forms.TextBox
    Public WithEvents ButtonAUDIOSampleAudio As System.Windows.Forms.Button
    Public WithEvents LabelAUD_SAMPData As System.Windows.Forms.Label
    Public WithEvents LabelAUD_SAMPSamples As System.Windows.Forms.Label
    Friend WithEvents RadioButtonAUDIOSampleProcessorAP As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonAUDIOSampleProcessorBP As System.Windows.Forms.RadioButton
    Public WithEvents TextBoxAUDIOSampleAudioNumSegments As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents GroupBoxAPFlexVersion As System.Windows.Forms.GroupBox
    Public WithEvents ButtonAPFlexVersion As System.Windows.Forms.Button
    Public WithEvents TextBoxAPFlexVersion As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonPROXEnable As System.Windows.Forms.Button
    Friend WithEvents ButtonPROXDisable As System.Windows.Forms.Button
    Public WithEvents TextBoxPROXQuery As System.Windows.Forms.TextBox
    Friend WithEvents ButtonPROXQuery As System.Windows.Forms.Button
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.TextBoxAUDIOSampleAudioNumSegments = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.RadioButtonAUDIOSampleProcessorAP = New System.Windows.Forms.RadioButton
        Me.RadioButtonAUDIOSampleProcessorBP = New System.Windows.Forms.RadioButton
        Me.TextBoxAUDIOSampleAudioData = New System.Windows.Forms.TextBox
        Me.TextBoxAUDIOSampleAudioNumSamples = New System.Windows.Forms.TextBox
        Me.ButtonAUDIOSampleAudio = New System.Windows.Forms.Button
        Me.LabelAUD_SAMPData = New System.Windows.Forms.Label
        Me.LabelAUD_SAMPSamples = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.ButtonAUDIOStartLoopback = New System.Windows.Forms.Button
        Me.ComboBoxAUDIOLoopbackType = New System.Windows.Forms.ComboBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ButtonAUDIOPlayMediaFile = New System.Windows.Forms.Button
        Me.TextBoxAUDIOMediaFile = New System.Windows.Forms.TextBox
        Me.LabelAUD_PLAY_MEDIA_FILE = New System.Windows.Forms.Label
        Me.TextBoxAUDIOVolume = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.CheckBoxAUDIORightChanMute = New System.Windows.Forms.CheckBox
        Me.CheckBoxAUDIOLeftChanMute = New System.Windows.Forms.CheckBox
        Me.ComboBoxAUDIOInput = New System.Windows.Forms.ComboBox
        Me.ComboBoxAUDIOOutput = New System.Windows.Forms.ComboBox
        Me.LabelAUD_PATHInput = New System.Windows.Forms.Label
        Me.LabelAUD_PATHOutput = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TextBoxAUDIOLevel4 = New System.Windows.Forms.TextBox
        Me.TextBoxAUDIOFreq4 = New System.Windows.Forms.TextBox
        Me.RadioButtonAUDIO4Freqs = New System.Windows.Forms.RadioButton
        Me.LabelAUDIOFrequency4 = New System.Windows.Forms.Label
        Me.LabelAUDIOLevel4 = New System.Windows.Forms.Label
        Me.LineAUDIO3 = New System.Windows.Forms.Label
        Me.TextBoxAUDIOLevel3 = New System.Windows.Forms.TextBox
        Me.TextBoxAUDIOFreq3 = New System.Windows.Forms.TextBox
        Me.TextBoxAUDIOLevel2 = New System.Windows.Forms.TextBox
        Me.TextBoxAUDIOFreq2 = New System.Windows.Forms.TextBox
        Me.TextBoxAUDIOLevel1 = New System.Windows.Forms.TextBox
        Me.TextBoxAUDIOFreq1 = New System.Windows.Forms.TextBox
        Me.RadioButtonAUDIO3Freqs = New System.Windows.Forms.RadioButton
        Me.RadioButtonAUDIO2Freqs = New System.Windows.Forms.RadioButton
        Me.RadioButtonAUDIO1Freq = New System.Windows.Forms.RadioButton
        Me.ButtonAUDIOStartToneGen = New System.Windows.Forms.Button
        Me.LabelAUDIOFrequency3 = New System.Windows.Forms.Label
        Me.LabelAUDIOFrequency2 = New System.Windows.Forms.Label
        Me.LabelAUDIOFrequency1 = New System.Windows.Forms.Label
        Me.LabelAUDIOLevel3 = New System.Windows.Forms.Label
        Me.LabelAUDIOLevel2 = New System.Windows.Forms.Label
        Me.LabelAUDIOLevel1 = New System.Windows.Forms.Label
        Me.LineAUDIO1 = New System.Windows.Forms.Label
        Me.LabelAUDIO = New System.Windows.Forms.Label
        Me.ButtonStopActiveAudio = New System.Windows.Forms.Button
        Me.GroupBoxAPFlexVersion = New System.Windows.Forms.GroupBox
        Me.ButtonAPFlexVersion = New System.Windows.Forms.Button
        Me.TextBoxAPFlexVersion = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.TextBoxPROXQuery = New System.Windows.Forms.TextBox
        Me.ButtonPROXQuery = New System.Windows.Forms.Button
        Me.ButtonPROXDisable = New System.Windows.Forms.Button
        Me.ButtonPROXEnable = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBoxAPFlexVersion.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.TextBoxAUDIOVolume)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.CheckBoxAUDIORightChanMute)
        Me.GroupBox1.Controls.Add(Me.CheckBoxAUDIOLeftChanMute)
        Me.GroupBox1.Controls.Add(Me.ComboBoxAUDIOInput)
        Me.GroupBox1.Controls.Add(Me.ComboBoxAUDIOOutput)
        Me.GroupBox1.Controls.Add(Me.LabelAUD_PATHInput)
        Me.GroupBox1.Controls.Add(Me.LabelAUD_PATHOutput)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.ButtonStopActiveAudio)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(555, 518)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "AUDIO"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox5.Controls.Add(Me.TextBoxAUDIOSampleAudioNumSegments)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.RadioButtonAUDIOSampleProcessorAP)
        Me.GroupBox5.Controls.Add(Me.RadioButtonAUDIOSampleProcessorBP)
        Me.GroupBox5.Controls.Add(Me.TextBoxAUDIOSampleAudioData)
        Me.GroupBox5.Controls.Add(Me.TextBoxAUDIOSampleAudioNumSamples)
        Me.GroupBox5.Controls.Add(Me.ButtonAUDIOSampleAudio)
        Me.GroupBox5.Controls.Add(Me.LabelAUD_SAMPData)
        Me.GroupBox5.Controls.Add(Me.LabelAUD_SAMPSamples)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(6, 243)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox5.Size = New System.Drawing.Size(313, 193)
        Me.GroupBox5.TabIndex = 158
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Sample Audio"
        '
        'TextBoxAUDIOSampleAudioNumSegments
        '
        Me.TextBoxAUDIOSampleAudioNumSegments.AcceptsReturn = True
        Me.TextBoxAUDIOSampleAudioNumSegments.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxAUDIOSampleAudioNumSegments.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAUDIOSampleAudioNumSegments.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAUDIOSampleAudioNumSegments.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAUDIOSampleAudioNumSegments.Location = New System.Drawing.Point(152, 17)
        Me.TextBoxAUDIOSampleAudioNumSegments.MaxLength = 0
        Me.TextBoxAUDIOSampleAudioNumSegments.Name = "TextBoxAUDIOSampleAudioNumSegments"
        Me.TextBoxAUDIOSampleAudioNumSegments.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxAUDIOSampleAudioNumSegments.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxAUDIOSampleAudioNumSegments.TabIndex = 140
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(54, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(98, 17)
        Me.Label2.TabIndex = 141
        Me.Label2.Text = "# 20mS Segments:"
        '
        'RadioButtonAUDIOSampleProcessorAP
        '
        Me.RadioButtonAUDIOSampleProcessorAP.AutoSize = True
        Me.RadioButtonAUDIOSampleProcessorAP.Location = New System.Drawing.Point(8, 31)
        Me.RadioButtonAUDIOSampleProcessorAP.Name = "RadioButtonAUDIOSampleProcessorAP"
        Me.RadioButtonAUDIOSampleProcessorAP.Size = New System.Drawing.Size(39, 17)
        Me.RadioButtonAUDIOSampleProcessorAP.TabIndex = 139
        Me.RadioButtonAUDIOSampleProcessorAP.Text = "AP"
        Me.RadioButtonAUDIOSampleProcessorAP.UseVisualStyleBackColor = True
        '
        'RadioButtonAUDIOSampleProcessorBP
        '
        Me.RadioButtonAUDIOSampleProcessorBP.AutoSize = True
        Me.RadioButtonAUDIOSampleProcessorBP.Checked = True
        Me.RadioButtonAUDIOSampleProcessorBP.Location = New System.Drawing.Point(8, 17)
        Me.RadioButtonAUDIOSampleProcessorBP.Name = "RadioButtonAUDIOSampleProcessorBP"
        Me.RadioButtonAUDIOSampleProcessorBP.Size = New System.Drawing.Size(39, 17)
        Me.RadioButtonAUDIOSampleProcessorBP.TabIndex = 138
        Me.RadioButtonAUDIOSampleProcessorBP.TabStop = True
        Me.RadioButtonAUDIOSampleProcessorBP.Text = "BP"
        Me.RadioButtonAUDIOSampleProcessorBP.UseVisualStyleBackColor = True
        '
        'TextBoxAUDIOSampleAudioData
        '
        Me.TextBoxAUDIOSampleAudioData.AcceptsReturn = True
        Me.TextBoxAUDIOSampleAudioData.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxAUDIOSampleAudioData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAUDIOSampleAudioData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAUDIOSampleAudioData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAUDIOSampleAudioData.Location = New System.Drawing.Point(16, 74)
        Me.TextBoxAUDIOSampleAudioData.MaxLength = 0
        Me.TextBoxAUDIOSampleAudioData.Multiline = True
        Me.TextBoxAUDIOSampleAudioData.Name = "TextBoxAUDIOSampleAudioData"
        Me.TextBoxAUDIOSampleAudioData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxAUDIOSampleAudioData.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxAUDIOSampleAudioData.Size = New System.Drawing.Size(281, 113)
        Me.TextBoxAUDIOSampleAudioData.TabIndex = 135
        '
        'TextBoxAUDIOSampleAudioNumSamples
        '
        Me.TextBoxAUDIOSampleAudioNumSamples.AcceptsReturn = True
        Me.TextBoxAUDIOSampleAudioNumSamples.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxAUDIOSampleAudioNumSamples.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAUDIOSampleAudioNumSamples.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAUDIOSampleAudioNumSamples.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAUDIOSampleAudioNumSamples.Location = New System.Drawing.Point(224, 50)
        Me.TextBoxAUDIOSampleAudioNumSamples.MaxLength = 0
        Me.TextBoxAUDIOSampleAudioNumSamples.Name = "TextBoxAUDIOSampleAudioNumSamples"
        Me.TextBoxAUDIOSampleAudioNumSamples.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxAUDIOSampleAudioNumSamples.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxAUDIOSampleAudioNumSamples.TabIndex = 128
        '
        'ButtonAUDIOSampleAudio
        '
        Me.ButtonAUDIOSampleAudio.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAUDIOSampleAudio.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAUDIOSampleAudio.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAUDIOSampleAudio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAUDIOSampleAudio.Location = New System.Drawing.Point(240, 15)
        Me.ButtonAUDIOSampleAudio.Name = "ButtonAUDIOSampleAudio"
        Me.ButtonAUDIOSampleAudio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAUDIOSampleAudio.Size = New System.Drawing.Size(57, 21)
        Me.ButtonAUDIOSampleAudio.TabIndex = 127
        Me.ButtonAUDIOSampleAudio.Text = "Execute"
        Me.ButtonAUDIOSampleAudio.UseVisualStyleBackColor = False
        '
        'LabelAUD_SAMPData
        '
        Me.LabelAUD_SAMPData.BackColor = System.Drawing.SystemColors.Control
        Me.LabelAUD_SAMPData.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelAUD_SAMPData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAUD_SAMPData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAUD_SAMPData.Location = New System.Drawing.Point(16, 60)
        Me.LabelAUD_SAMPData.Name = "LabelAUD_SAMPData"
        Me.LabelAUD_SAMPData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelAUD_SAMPData.Size = New System.Drawing.Size(81, 17)
        Me.LabelAUD_SAMPData.TabIndex = 137
        Me.LabelAUD_SAMPData.Text = "Returned Data"
        '
        'LabelAUD_SAMPSamples
        '
        Me.LabelAUD_SAMPSamples.BackColor = System.Drawing.SystemColors.Control
        Me.LabelAUD_SAMPSamples.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelAUD_SAMPSamples.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAUD_SAMPSamples.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAUD_SAMPSamples.Location = New System.Drawing.Point(120, 51)
        Me.LabelAUD_SAMPSamples.Name = "LabelAUD_SAMPSamples"
        Me.LabelAUD_SAMPSamples.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelAUD_SAMPSamples.Size = New System.Drawing.Size(105, 17)
        Me.LabelAUD_SAMPSamples.TabIndex = 136
        Me.LabelAUD_SAMPSamples.Text = "# Samples Returned:"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox4.Controls.Add(Me.ButtonAUDIOStartLoopback)
        Me.GroupBox4.Controls.Add(Me.ComboBoxAUDIOLoopbackType)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(290, 128)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox4.Size = New System.Drawing.Size(152, 82)
        Me.GroupBox4.TabIndex = 157
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Start Loopback"
        '
        'ButtonAUDIOStartLoopback
        '
        Me.ButtonAUDIOStartLoopback.Location = New System.Drawing.Point(40, 50)
        Me.ButtonAUDIOStartLoopback.Name = "ButtonAUDIOStartLoopback"
        Me.ButtonAUDIOStartLoopback.Size = New System.Drawing.Size(75, 21)
        Me.ButtonAUDIOStartLoopback.TabIndex = 128
        Me.ButtonAUDIOStartLoopback.Text = "Execute"
        '
        'ComboBoxAUDIOLoopbackType
        '
        Me.ComboBoxAUDIOLoopbackType.Items.AddRange(New Object() {"00 - Audio IC", "01 - EFR", "02 - FR", "03 - HR", "04 - AMR"})
        Me.ComboBoxAUDIOLoopbackType.Location = New System.Drawing.Point(8, 18)
        Me.ComboBoxAUDIOLoopbackType.Name = "ComboBoxAUDIOLoopbackType"
        Me.ComboBoxAUDIOLoopbackType.Size = New System.Drawing.Size(140, 21)
        Me.ComboBoxAUDIOLoopbackType.TabIndex = 127
        Me.ComboBoxAUDIOLoopbackType.Text = "Select Loopback Type"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.ButtonAUDIOPlayMediaFile)
        Me.GroupBox3.Controls.Add(Me.TextBoxAUDIOMediaFile)
        Me.GroupBox3.Controls.Add(Me.LabelAUD_PLAY_MEDIA_FILE)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(290, 61)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(212, 61)
        Me.GroupBox3.TabIndex = 156
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Play Media File"
        '
        'ButtonAUDIOPlayMediaFile
        '
        Me.ButtonAUDIOPlayMediaFile.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAUDIOPlayMediaFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAUDIOPlayMediaFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAUDIOPlayMediaFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAUDIOPlayMediaFile.Location = New System.Drawing.Point(83, 38)
        Me.ButtonAUDIOPlayMediaFile.Name = "ButtonAUDIOPlayMediaFile"
        Me.ButtonAUDIOPlayMediaFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAUDIOPlayMediaFile.Size = New System.Drawing.Size(60, 19)
        Me.ButtonAUDIOPlayMediaFile.TabIndex = 21
        Me.ButtonAUDIOPlayMediaFile.Text = "Execute"
        Me.ButtonAUDIOPlayMediaFile.UseVisualStyleBackColor = False
        '
        'TextBoxAUDIOMediaFile
        '
        Me.TextBoxAUDIOMediaFile.AcceptsReturn = True
        Me.TextBoxAUDIOMediaFile.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxAUDIOMediaFile.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAUDIOMediaFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAUDIOMediaFile.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAUDIOMediaFile.Location = New System.Drawing.Point(48, 16)
        Me.TextBoxAUDIOMediaFile.MaxLength = 0
        Me.TextBoxAUDIOMediaFile.Name = "TextBoxAUDIOMediaFile"
        Me.TextBoxAUDIOMediaFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxAUDIOMediaFile.Size = New System.Drawing.Size(158, 20)
        Me.TextBoxAUDIOMediaFile.TabIndex = 20
        '
        'LabelAUD_PLAY_MEDIA_FILE
        '
        Me.LabelAUD_PLAY_MEDIA_FILE.BackColor = System.Drawing.SystemColors.Control
        Me.LabelAUD_PLAY_MEDIA_FILE.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelAUD_PLAY_MEDIA_FILE.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAUD_PLAY_MEDIA_FILE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAUD_PLAY_MEDIA_FILE.Location = New System.Drawing.Point(8, 19)
        Me.LabelAUD_PLAY_MEDIA_FILE.Name = "LabelAUD_PLAY_MEDIA_FILE"
        Me.LabelAUD_PLAY_MEDIA_FILE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelAUD_PLAY_MEDIA_FILE.Size = New System.Drawing.Size(33, 17)
        Me.LabelAUD_PLAY_MEDIA_FILE.TabIndex = 19
        Me.LabelAUD_PLAY_MEDIA_FILE.Text = "File:"
        Me.LabelAUD_PLAY_MEDIA_FILE.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxAUDIOVolume
        '
        Me.TextBoxAUDIOVolume.Location = New System.Drawing.Point(502, 13)
        Me.TextBoxAUDIOVolume.Name = "TextBoxAUDIOVolume"
        Me.TextBoxAUDIOVolume.Size = New System.Drawing.Size(46, 18)
        Me.TextBoxAUDIOVolume.TabIndex = 155
        Me.TextBoxAUDIOVolume.Text = "100"
        Me.TextBoxAUDIOVolume.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(439, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 13)
        Me.Label1.TabIndex = 154
        Me.Label1.Text = "Volume (%):"
        '
        'CheckBoxAUDIORightChanMute
        '
        Me.CheckBoxAUDIORightChanMute.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBoxAUDIORightChanMute.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBoxAUDIORightChanMute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxAUDIORightChanMute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBoxAUDIORightChanMute.Location = New System.Drawing.Point(338, 34)
        Me.CheckBoxAUDIORightChanMute.Name = "CheckBoxAUDIORightChanMute"
        Me.CheckBoxAUDIORightChanMute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBoxAUDIORightChanMute.Size = New System.Drawing.Size(95, 17)
        Me.CheckBoxAUDIORightChanMute.TabIndex = 153
        Me.CheckBoxAUDIORightChanMute.Text = "R. Chan MUTE"
        Me.CheckBoxAUDIORightChanMute.UseVisualStyleBackColor = False
        '
        'CheckBoxAUDIOLeftChanMute
        '
        Me.CheckBoxAUDIOLeftChanMute.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBoxAUDIOLeftChanMute.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBoxAUDIOLeftChanMute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxAUDIOLeftChanMute.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBoxAUDIOLeftChanMute.Location = New System.Drawing.Point(339, 12)
        Me.CheckBoxAUDIOLeftChanMute.Name = "CheckBoxAUDIOLeftChanMute"
        Me.CheckBoxAUDIOLeftChanMute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBoxAUDIOLeftChanMute.Size = New System.Drawing.Size(94, 17)
        Me.CheckBoxAUDIOLeftChanMute.TabIndex = 152
        Me.CheckBoxAUDIOLeftChanMute.Text = "L. Chan MUTE"
        Me.CheckBoxAUDIOLeftChanMute.UseVisualStyleBackColor = False
        '
        'ComboBoxAUDIOInput
        '
        Me.ComboBoxAUDIOInput.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxAUDIOInput.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxAUDIOInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxAUDIOInput.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxAUDIOInput.Items.AddRange(New Object() {"00 - Primary Handset Mic", "01 - x.5mm Headset Mic", "02 - EMU Headset Mic", "03 - Secondary Handset Mic", "04 - Bluetooth", "05 - FM Analog", "06 - FM Digital", "99 -  (Manual Entry)"})
        Me.ComboBoxAUDIOInput.Location = New System.Drawing.Point(180, 12)
        Me.ComboBoxAUDIOInput.Name = "ComboBoxAUDIOInput"
        Me.ComboBoxAUDIOInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxAUDIOInput.Size = New System.Drawing.Size(153, 21)
        Me.ComboBoxAUDIOInput.TabIndex = 149
        Me.ComboBoxAUDIOInput.Text = "Audio Input Path"
        '
        'ComboBoxAUDIOOutput
        '
        Me.ComboBoxAUDIOOutput.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxAUDIOOutput.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxAUDIOOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxAUDIOOutput.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxAUDIOOutput.Items.AddRange(New Object() {"00 - Internal Earpiece", "01 - Mono/Dual Alert", "02 - Speakerphone", "03 - Stereo x.5mm Spkr", "04 - Mono x.5mm Spkr", "05 - Stereo EMU Spkr", "06 - Mono EMU Spkr", "07 - Mono Bluetooth", "99 - (Manual Entry)"})
        Me.ComboBoxAUDIOOutput.Location = New System.Drawing.Point(180, 34)
        Me.ComboBoxAUDIOOutput.Name = "ComboBoxAUDIOOutput"
        Me.ComboBoxAUDIOOutput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxAUDIOOutput.Size = New System.Drawing.Size(153, 21)
        Me.ComboBoxAUDIOOutput.TabIndex = 148
        Me.ComboBoxAUDIOOutput.Text = "Audio Output Path"
        '
        'LabelAUD_PATHInput
        '
        Me.LabelAUD_PATHInput.BackColor = System.Drawing.SystemColors.Control
        Me.LabelAUD_PATHInput.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelAUD_PATHInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAUD_PATHInput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAUD_PATHInput.Location = New System.Drawing.Point(116, 16)
        Me.LabelAUD_PATHInput.Name = "LabelAUD_PATHInput"
        Me.LabelAUD_PATHInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelAUD_PATHInput.Size = New System.Drawing.Size(60, 13)
        Me.LabelAUD_PATHInput.TabIndex = 151
        Me.LabelAUD_PATHInput.Text = "Input Path:"
        Me.LabelAUD_PATHInput.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelAUD_PATHOutput
        '
        Me.LabelAUD_PATHOutput.BackColor = System.Drawing.SystemColors.Control
        Me.LabelAUD_PATHOutput.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelAUD_PATHOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAUD_PATHOutput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAUD_PATHOutput.Location = New System.Drawing.Point(116, 38)
        Me.LabelAUD_PATHOutput.Name = "LabelAUD_PATHOutput"
        Me.LabelAUD_PATHOutput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelAUD_PATHOutput.Size = New System.Drawing.Size(67, 13)
        Me.LabelAUD_PATHOutput.TabIndex = 150
        Me.LabelAUD_PATHOutput.Text = "Output Path:"
        Me.LabelAUD_PATHOutput.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBoxAUDIOLevel4)
        Me.GroupBox2.Controls.Add(Me.TextBoxAUDIOFreq4)
        Me.GroupBox2.Controls.Add(Me.RadioButtonAUDIO4Freqs)
        Me.GroupBox2.Controls.Add(Me.LabelAUDIOFrequency4)
        Me.GroupBox2.Controls.Add(Me.LabelAUDIOLevel4)
        Me.GroupBox2.Controls.Add(Me.LineAUDIO3)
        Me.GroupBox2.Controls.Add(Me.TextBoxAUDIOLevel3)
        Me.GroupBox2.Controls.Add(Me.TextBoxAUDIOFreq3)
        Me.GroupBox2.Controls.Add(Me.TextBoxAUDIOLevel2)
        Me.GroupBox2.Controls.Add(Me.TextBoxAUDIOFreq2)
        Me.GroupBox2.Controls.Add(Me.TextBoxAUDIOLevel1)
        Me.GroupBox2.Controls.Add(Me.TextBoxAUDIOFreq1)
        Me.GroupBox2.Controls.Add(Me.RadioButtonAUDIO3Freqs)
        Me.GroupBox2.Controls.Add(Me.RadioButtonAUDIO2Freqs)
        Me.GroupBox2.Controls.Add(Me.RadioButtonAUDIO1Freq)
        Me.GroupBox2.Controls.Add(Me.ButtonAUDIOStartToneGen)
        Me.GroupBox2.Controls.Add(Me.LabelAUDIOFrequency3)
        Me.GroupBox2.Controls.Add(Me.LabelAUDIOFrequency2)
        Me.GroupBox2.Controls.Add(Me.LabelAUDIOFrequency1)
        Me.GroupBox2.Controls.Add(Me.LabelAUDIOLevel3)
        Me.GroupBox2.Controls.Add(Me.LabelAUDIOLevel2)
        Me.GroupBox2.Controls.Add(Me.LabelAUDIOLevel1)
        Me.GroupBox2.Controls.Add(Me.LineAUDIO1)
        Me.GroupBox2.Controls.Add(Me.LabelAUDIO)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 61)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(278, 176)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Start Tone Generation"
        '
        'TextBoxAUDIOLevel4
        '
        Me.TextBoxAUDIOLevel4.AcceptsReturn = True
        Me.TextBoxAUDIOLevel4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxAUDIOLevel4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAUDIOLevel4.Enabled = False
        Me.TextBoxAUDIOLevel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAUDIOLevel4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAUDIOLevel4.Location = New System.Drawing.Point(215, 129)
        Me.TextBoxAUDIOLevel4.MaxLength = 0
        Me.TextBoxAUDIOLevel4.Name = "TextBoxAUDIOLevel4"
        Me.TextBoxAUDIOLevel4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxAUDIOLevel4.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxAUDIOLevel4.TabIndex = 94
        Me.TextBoxAUDIOLevel4.Text = "7FFF"
        '
        'TextBoxAUDIOFreq4
        '
        Me.TextBoxAUDIOFreq4.AcceptsReturn = True
        Me.TextBoxAUDIOFreq4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxAUDIOFreq4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAUDIOFreq4.Enabled = False
        Me.TextBoxAUDIOFreq4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAUDIOFreq4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAUDIOFreq4.Location = New System.Drawing.Point(215, 81)
        Me.TextBoxAUDIOFreq4.MaxLength = 0
        Me.TextBoxAUDIOFreq4.Name = "TextBoxAUDIOFreq4"
        Me.TextBoxAUDIOFreq4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxAUDIOFreq4.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxAUDIOFreq4.TabIndex = 93
        '
        'RadioButtonAUDIO4Freqs
        '
        Me.RadioButtonAUDIO4Freqs.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonAUDIO4Freqs.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonAUDIO4Freqs.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonAUDIO4Freqs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonAUDIO4Freqs.Location = New System.Drawing.Point(210, 57)
        Me.RadioButtonAUDIO4Freqs.Name = "RadioButtonAUDIO4Freqs"
        Me.RadioButtonAUDIO4Freqs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonAUDIO4Freqs.Size = New System.Drawing.Size(63, 17)
        Me.RadioButtonAUDIO4Freqs.TabIndex = 92
        Me.RadioButtonAUDIO4Freqs.TabStop = True
        Me.RadioButtonAUDIO4Freqs.Text = "4 Freqs."
        Me.RadioButtonAUDIO4Freqs.UseVisualStyleBackColor = False
        '
        'LabelAUDIOFrequency4
        '
        Me.LabelAUDIOFrequency4.BackColor = System.Drawing.SystemColors.Control
        Me.LabelAUDIOFrequency4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelAUDIOFrequency4.Enabled = False
        Me.LabelAUDIOFrequency4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAUDIOFrequency4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAUDIOFrequency4.Location = New System.Drawing.Point(210, 105)
        Me.LabelAUDIOFrequency4.Name = "LabelAUDIOFrequency4"
        Me.LabelAUDIOFrequency4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelAUDIOFrequency4.Size = New System.Drawing.Size(63, 17)
        Me.LabelAUDIOFrequency4.TabIndex = 96
        Me.LabelAUDIOFrequency4.Text = "Freq. 4 (Hz)"
        '
        'LabelAUDIOLevel4
        '
        Me.LabelAUDIOLevel4.BackColor = System.Drawing.SystemColors.Control
        Me.LabelAUDIOLevel4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelAUDIOLevel4.Enabled = False
        Me.LabelAUDIOLevel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAUDIOLevel4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAUDIOLevel4.Location = New System.Drawing.Point(217, 153)
        Me.LabelAUDIOLevel4.Name = "LabelAUDIOLevel4"
        Me.LabelAUDIOLevel4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelAUDIOLevel4.Size = New System.Drawing.Size(42, 13)
        Me.LabelAUDIOLevel4.TabIndex = 95
        Me.LabelAUDIOLevel4.Text = "Level 4"
        '
        'LineAUDIO3
        '
        Me.LineAUDIO3.BackColor = System.Drawing.SystemColors.WindowText
        Me.LineAUDIO3.Location = New System.Drawing.Point(202, 57)
        Me.LineAUDIO3.Name = "LineAUDIO3"
        Me.LineAUDIO3.Size = New System.Drawing.Size(1, 112)
        Me.LineAUDIO3.TabIndex = 97
        '
        'TextBoxAUDIOLevel3
        '
        Me.TextBoxAUDIOLevel3.AcceptsReturn = True
        Me.TextBoxAUDIOLevel3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxAUDIOLevel3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAUDIOLevel3.Enabled = False
        Me.TextBoxAUDIOLevel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAUDIOLevel3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAUDIOLevel3.Location = New System.Drawing.Point(148, 129)
        Me.TextBoxAUDIOLevel3.MaxLength = 0
        Me.TextBoxAUDIOLevel3.Name = "TextBoxAUDIOLevel3"
        Me.TextBoxAUDIOLevel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxAUDIOLevel3.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxAUDIOLevel3.TabIndex = 83
        Me.TextBoxAUDIOLevel3.Text = "7FFF"
        '
        'TextBoxAUDIOFreq3
        '
        Me.TextBoxAUDIOFreq3.AcceptsReturn = True
        Me.TextBoxAUDIOFreq3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxAUDIOFreq3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAUDIOFreq3.Enabled = False
        Me.TextBoxAUDIOFreq3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAUDIOFreq3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAUDIOFreq3.Location = New System.Drawing.Point(148, 81)
        Me.TextBoxAUDIOFreq3.MaxLength = 0
        Me.TextBoxAUDIOFreq3.Name = "TextBoxAUDIOFreq3"
        Me.TextBoxAUDIOFreq3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxAUDIOFreq3.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxAUDIOFreq3.TabIndex = 82
        '
        'TextBoxAUDIOLevel2
        '
        Me.TextBoxAUDIOLevel2.AcceptsReturn = True
        Me.TextBoxAUDIOLevel2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxAUDIOLevel2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAUDIOLevel2.Enabled = False
        Me.TextBoxAUDIOLevel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAUDIOLevel2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAUDIOLevel2.Location = New System.Drawing.Point(82, 129)
        Me.TextBoxAUDIOLevel2.MaxLength = 0
        Me.TextBoxAUDIOLevel2.Name = "TextBoxAUDIOLevel2"
        Me.TextBoxAUDIOLevel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxAUDIOLevel2.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxAUDIOLevel2.TabIndex = 81
        Me.TextBoxAUDIOLevel2.Text = "7FFF"
        '
        'TextBoxAUDIOFreq2
        '
        Me.TextBoxAUDIOFreq2.AcceptsReturn = True
        Me.TextBoxAUDIOFreq2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxAUDIOFreq2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAUDIOFreq2.Enabled = False
        Me.TextBoxAUDIOFreq2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAUDIOFreq2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAUDIOFreq2.Location = New System.Drawing.Point(82, 81)
        Me.TextBoxAUDIOFreq2.MaxLength = 0
        Me.TextBoxAUDIOFreq2.Name = "TextBoxAUDIOFreq2"
        Me.TextBoxAUDIOFreq2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxAUDIOFreq2.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxAUDIOFreq2.TabIndex = 80
        '
        'TextBoxAUDIOLevel1
        '
        Me.TextBoxAUDIOLevel1.AcceptsReturn = True
        Me.TextBoxAUDIOLevel1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxAUDIOLevel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAUDIOLevel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAUDIOLevel1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAUDIOLevel1.Location = New System.Drawing.Point(15, 129)
        Me.TextBoxAUDIOLevel1.MaxLength = 0
        Me.TextBoxAUDIOLevel1.Name = "TextBoxAUDIOLevel1"
        Me.TextBoxAUDIOLevel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxAUDIOLevel1.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxAUDIOLevel1.TabIndex = 79
        Me.TextBoxAUDIOLevel1.Text = "7FFF"
        '
        'TextBoxAUDIOFreq1
        '
        Me.TextBoxAUDIOFreq1.AcceptsReturn = True
        Me.TextBoxAUDIOFreq1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxAUDIOFreq1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAUDIOFreq1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAUDIOFreq1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAUDIOFreq1.Location = New System.Drawing.Point(15, 81)
        Me.TextBoxAUDIOFreq1.MaxLength = 0
        Me.TextBoxAUDIOFreq1.Name = "TextBoxAUDIOFreq1"
        Me.TextBoxAUDIOFreq1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxAUDIOFreq1.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxAUDIOFreq1.TabIndex = 78
        '
        'RadioButtonAUDIO3Freqs
        '
        Me.RadioButtonAUDIO3Freqs.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonAUDIO3Freqs.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonAUDIO3Freqs.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonAUDIO3Freqs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonAUDIO3Freqs.Location = New System.Drawing.Point(143, 57)
        Me.RadioButtonAUDIO3Freqs.Name = "RadioButtonAUDIO3Freqs"
        Me.RadioButtonAUDIO3Freqs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonAUDIO3Freqs.Size = New System.Drawing.Size(64, 17)
        Me.RadioButtonAUDIO3Freqs.TabIndex = 77
        Me.RadioButtonAUDIO3Freqs.TabStop = True
        Me.RadioButtonAUDIO3Freqs.Text = "3 Freqs."
        Me.RadioButtonAUDIO3Freqs.UseVisualStyleBackColor = False
        '
        'RadioButtonAUDIO2Freqs
        '
        Me.RadioButtonAUDIO2Freqs.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonAUDIO2Freqs.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonAUDIO2Freqs.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonAUDIO2Freqs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonAUDIO2Freqs.Location = New System.Drawing.Point(76, 57)
        Me.RadioButtonAUDIO2Freqs.Name = "RadioButtonAUDIO2Freqs"
        Me.RadioButtonAUDIO2Freqs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonAUDIO2Freqs.Size = New System.Drawing.Size(64, 17)
        Me.RadioButtonAUDIO2Freqs.TabIndex = 76
        Me.RadioButtonAUDIO2Freqs.TabStop = True
        Me.RadioButtonAUDIO2Freqs.Text = "2 Freqs."
        Me.RadioButtonAUDIO2Freqs.UseVisualStyleBackColor = False
        '
        'RadioButtonAUDIO1Freq
        '
        Me.RadioButtonAUDIO1Freq.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonAUDIO1Freq.Checked = True
        Me.RadioButtonAUDIO1Freq.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonAUDIO1Freq.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonAUDIO1Freq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonAUDIO1Freq.Location = New System.Drawing.Point(13, 57)
        Me.RadioButtonAUDIO1Freq.Name = "RadioButtonAUDIO1Freq"
        Me.RadioButtonAUDIO1Freq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonAUDIO1Freq.Size = New System.Drawing.Size(58, 17)
        Me.RadioButtonAUDIO1Freq.TabIndex = 75
        Me.RadioButtonAUDIO1Freq.TabStop = True
        Me.RadioButtonAUDIO1Freq.Text = "1 Freq."
        Me.RadioButtonAUDIO1Freq.UseVisualStyleBackColor = False
        '
        'ButtonAUDIOStartToneGen
        '
        Me.ButtonAUDIOStartToneGen.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAUDIOStartToneGen.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAUDIOStartToneGen.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAUDIOStartToneGen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAUDIOStartToneGen.Location = New System.Drawing.Point(7, 17)
        Me.ButtonAUDIOStartToneGen.Name = "ButtonAUDIOStartToneGen"
        Me.ButtonAUDIOStartToneGen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAUDIOStartToneGen.Size = New System.Drawing.Size(66, 22)
        Me.ButtonAUDIOStartToneGen.TabIndex = 74
        Me.ButtonAUDIOStartToneGen.Text = "Start Tones"
        Me.ButtonAUDIOStartToneGen.UseVisualStyleBackColor = False
        '
        'LabelAUDIOFrequency3
        '
        Me.LabelAUDIOFrequency3.BackColor = System.Drawing.SystemColors.Control
        Me.LabelAUDIOFrequency3.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelAUDIOFrequency3.Enabled = False
        Me.LabelAUDIOFrequency3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAUDIOFrequency3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAUDIOFrequency3.Location = New System.Drawing.Point(142, 105)
        Me.LabelAUDIOFrequency3.Name = "LabelAUDIOFrequency3"
        Me.LabelAUDIOFrequency3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelAUDIOFrequency3.Size = New System.Drawing.Size(64, 17)
        Me.LabelAUDIOFrequency3.TabIndex = 90
        Me.LabelAUDIOFrequency3.Text = "Freq. 3 (Hz)"
        '
        'LabelAUDIOFrequency2
        '
        Me.LabelAUDIOFrequency2.BackColor = System.Drawing.SystemColors.Control
        Me.LabelAUDIOFrequency2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelAUDIOFrequency2.Enabled = False
        Me.LabelAUDIOFrequency2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAUDIOFrequency2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAUDIOFrequency2.Location = New System.Drawing.Point(76, 105)
        Me.LabelAUDIOFrequency2.Name = "LabelAUDIOFrequency2"
        Me.LabelAUDIOFrequency2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelAUDIOFrequency2.Size = New System.Drawing.Size(64, 17)
        Me.LabelAUDIOFrequency2.TabIndex = 89
        Me.LabelAUDIOFrequency2.Text = "Freq. 2 (Hz)"
        '
        'LabelAUDIOFrequency1
        '
        Me.LabelAUDIOFrequency1.BackColor = System.Drawing.SystemColors.Control
        Me.LabelAUDIOFrequency1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelAUDIOFrequency1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAUDIOFrequency1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAUDIOFrequency1.Location = New System.Drawing.Point(7, 105)
        Me.LabelAUDIOFrequency1.Name = "LabelAUDIOFrequency1"
        Me.LabelAUDIOFrequency1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelAUDIOFrequency1.Size = New System.Drawing.Size(64, 17)
        Me.LabelAUDIOFrequency1.TabIndex = 88
        Me.LabelAUDIOFrequency1.Text = "Freq. 1 (Hz)"
        '
        'LabelAUDIOLevel3
        '
        Me.LabelAUDIOLevel3.BackColor = System.Drawing.SystemColors.Control
        Me.LabelAUDIOLevel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelAUDIOLevel3.Enabled = False
        Me.LabelAUDIOLevel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAUDIOLevel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAUDIOLevel3.Location = New System.Drawing.Point(149, 153)
        Me.LabelAUDIOLevel3.Name = "LabelAUDIOLevel3"
        Me.LabelAUDIOLevel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelAUDIOLevel3.Size = New System.Drawing.Size(42, 13)
        Me.LabelAUDIOLevel3.TabIndex = 87
        Me.LabelAUDIOLevel3.Text = "Level 3"
        '
        'LabelAUDIOLevel2
        '
        Me.LabelAUDIOLevel2.BackColor = System.Drawing.SystemColors.Control
        Me.LabelAUDIOLevel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelAUDIOLevel2.Enabled = False
        Me.LabelAUDIOLevel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAUDIOLevel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAUDIOLevel2.Location = New System.Drawing.Point(84, 153)
        Me.LabelAUDIOLevel2.Name = "LabelAUDIOLevel2"
        Me.LabelAUDIOLevel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelAUDIOLevel2.Size = New System.Drawing.Size(42, 13)
        Me.LabelAUDIOLevel2.TabIndex = 86
        Me.LabelAUDIOLevel2.Text = "Level 2"
        '
        'LabelAUDIOLevel1
        '
        Me.LabelAUDIOLevel1.BackColor = System.Drawing.SystemColors.Control
        Me.LabelAUDIOLevel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelAUDIOLevel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAUDIOLevel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAUDIOLevel1.Location = New System.Drawing.Point(21, 153)
        Me.LabelAUDIOLevel1.Name = "LabelAUDIOLevel1"
        Me.LabelAUDIOLevel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelAUDIOLevel1.Size = New System.Drawing.Size(42, 14)
        Me.LabelAUDIOLevel1.TabIndex = 85
        Me.LabelAUDIOLevel1.Text = "Level 1"
        '
        'LineAUDIO1
        '
        Me.LineAUDIO1.BackColor = System.Drawing.SystemColors.WindowText
        Me.LineAUDIO1.Location = New System.Drawing.Point(71, 57)
        Me.LineAUDIO1.Name = "LineAUDIO1"
        Me.LineAUDIO1.Size = New System.Drawing.Size(1, 112)
        Me.LineAUDIO1.TabIndex = 91
        '
        'LabelAUDIO
        '
        Me.LabelAUDIO.BackColor = System.Drawing.SystemColors.Control
        Me.LabelAUDIO.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelAUDIO.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAUDIO.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelAUDIO.Location = New System.Drawing.Point(7, 41)
        Me.LabelAUDIO.Name = "LabelAUDIO"
        Me.LabelAUDIO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelAUDIO.Size = New System.Drawing.Size(196, 17)
        Me.LabelAUDIO.TabIndex = 84
        Me.LabelAUDIO.Text = "Number of Frequencies to be Generated"
        '
        'ButtonStopActiveAudio
        '
        Me.ButtonStopActiveAudio.Location = New System.Drawing.Point(6, 17)
        Me.ButtonStopActiveAudio.Name = "ButtonStopActiveAudio"
        Me.ButtonStopActiveAudio.Size = New System.Drawing.Size(103, 23)
        Me.ButtonStopActiveAudio.TabIndex = 0
        Me.ButtonStopActiveAudio.Text = "Stop Active Audio"
        Me.ButtonStopActiveAudio.UseVisualStyleBackColor = True
        '
        'GroupBoxAPFlexVersion
        '
        Me.GroupBoxAPFlexVersion.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxAPFlexVersion.Controls.Add(Me.ButtonAPFlexVersion)
        Me.GroupBoxAPFlexVersion.Controls.Add(Me.TextBoxAPFlexVersion)
        Me.GroupBoxAPFlexVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxAPFlexVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxAPFlexVersion.Location = New System.Drawing.Point(554, 0)
        Me.GroupBoxAPFlexVersion.Name = "GroupBoxAPFlexVersion"
        Me.GroupBoxAPFlexVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxAPFlexVersion.Size = New System.Drawing.Size(208, 41)
        Me.GroupBoxAPFlexVersion.TabIndex = 54
        Me.GroupBoxAPFlexVersion.TabStop = False
        Me.GroupBoxAPFlexVersion.Text = "AP FLEX Version"
        '
        'ButtonAPFlexVersion
        '
        Me.ButtonAPFlexVersion.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAPFlexVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAPFlexVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAPFlexVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAPFlexVersion.Location = New System.Drawing.Point(8, 16)
        Me.ButtonAPFlexVersion.Name = "ButtonAPFlexVersion"
        Me.ButtonAPFlexVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAPFlexVersion.Size = New System.Drawing.Size(41, 19)
        Me.ButtonAPFlexVersion.TabIndex = 46
        Me.ButtonAPFlexVersion.Text = "Get"
        Me.ButtonAPFlexVersion.UseVisualStyleBackColor = False
        '
        'TextBoxAPFlexVersion
        '
        Me.TextBoxAPFlexVersion.AcceptsReturn = True
        Me.TextBoxAPFlexVersion.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxAPFlexVersion.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAPFlexVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAPFlexVersion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAPFlexVersion.Location = New System.Drawing.Point(56, 16)
        Me.TextBoxAPFlexVersion.MaxLength = 0
        Me.TextBoxAPFlexVersion.Name = "TextBoxAPFlexVersion"
        Me.TextBoxAPFlexVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxAPFlexVersion.Size = New System.Drawing.Size(144, 20)
        Me.TextBoxAPFlexVersion.TabIndex = 45
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TextBoxPROXQuery)
        Me.GroupBox6.Controls.Add(Me.ButtonPROXQuery)
        Me.GroupBox6.Controls.Add(Me.ButtonPROXDisable)
        Me.GroupBox6.Controls.Add(Me.ButtonPROXEnable)
        Me.GroupBox6.Location = New System.Drawing.Point(619, 128)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(122, 109)
        Me.GroupBox6.TabIndex = 55
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "PROX"
        '
        'TextBoxPROXQuery
        '
        Me.TextBoxPROXQuery.AcceptsReturn = True
        Me.TextBoxPROXQuery.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxPROXQuery.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxPROXQuery.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPROXQuery.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxPROXQuery.Location = New System.Drawing.Point(6, 84)
        Me.TextBoxPROXQuery.MaxLength = 0
        Me.TextBoxPROXQuery.Name = "TextBoxPROXQuery"
        Me.TextBoxPROXQuery.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxPROXQuery.Size = New System.Drawing.Size(108, 20)
        Me.TextBoxPROXQuery.TabIndex = 132
        '
        'ButtonPROXQuery
        '
        Me.ButtonPROXQuery.Location = New System.Drawing.Point(25, 57)
        Me.ButtonPROXQuery.Name = "ButtonPROXQuery"
        Me.ButtonPROXQuery.Size = New System.Drawing.Size(75, 21)
        Me.ButtonPROXQuery.TabIndex = 131
        Me.ButtonPROXQuery.Text = "Query"
        '
        'ButtonPROXDisable
        '
        Me.ButtonPROXDisable.Location = New System.Drawing.Point(25, 37)
        Me.ButtonPROXDisable.Name = "ButtonPROXDisable"
        Me.ButtonPROXDisable.Size = New System.Drawing.Size(75, 21)
        Me.ButtonPROXDisable.TabIndex = 130
        Me.ButtonPROXDisable.Text = "Disable"
        '
        'ButtonPROXEnable
        '
        Me.ButtonPROXEnable.Location = New System.Drawing.Point(25, 17)
        Me.ButtonPROXEnable.Name = "ButtonPROXEnable"
        Me.ButtonPROXEnable.Size = New System.Drawing.Size(75, 21)
        Me.ButtonPROXEnable.TabIndex = 129
        Me.ButtonPROXEnable.Text = "Enable"
        '
        'Form3GSM_CIT_2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(913, 530)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBoxAPFlexVersion)
        Me.Controls.Add(Me.GroupBox1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(3, 173)
        Me.Name = "Form3GSM_CIT_2"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form1"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBoxAPFlexVersion.ResumeLayout(False)
        Me.GroupBoxAPFlexVersion.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
