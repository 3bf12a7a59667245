Partial Friend Class FormCommon_P2K_5
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.GroupBox6 = New System.Windows.Forms.GroupBox
		Me.ButtonAccelAccelerationSelfTest = New System.Windows.Forms.Button
		Me.ButtonAccelAccelerationNormal = New System.Windows.Forms.Button
		Me.TextBoxAccelAccelerationZ = New System.Windows.Forms.TextBox
		Me.TextBoxAccelAccelerationY = New System.Windows.Forms.TextBox
		Me.TextBoxAccelAccelerationX = New System.Windows.Forms.TextBox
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
		Me.GroupBox7 = New System.Windows.Forms.GroupBox
		Me.TextBoxBACKUP_RESTORE = New System.Windows.Forms.TextBox
		Me.ButtonBACKUP_RESTORE_Query = New System.Windows.Forms.Button
		Me.ButtonBACKUP_RESTORE_Restore = New System.Windows.Forms.Button
		Me.ButtonBACKUP_RESTORE_Backup = New System.Windows.Forms.Button
		Me.GroupBoxBT = New System.Windows.Forms.GroupBox
		Me.TextBoxBTPollData = New System.Windows.Forms.TextBox
		Me.LabelBTPollData = New System.Windows.Forms.Label
		Me.ComboBoxBTParam = New System.Windows.Forms.ComboBox
		Me.TextBoxBTDataToRadio = New System.Windows.Forms.TextBox
		Me.TextBoxBTDataFromRadio = New System.Windows.Forms.TextBox
		Me.ButtonBT = New System.Windows.Forms.Button
		Me.CheckBoxBTPoll = New System.Windows.Forms.CheckBox
		Me.LabelBTDataFromRadio = New System.Windows.Forms.Label
		Me.LabelBTParam = New System.Windows.Forms.Label
		Me.LabelBTDataToRadio = New System.Windows.Forms.Label
		Me.GroupBox8 = New System.Windows.Forms.GroupBox
		Me.TextBoxCTRL_ADB = New System.Windows.Forms.TextBox
		Me.ButtonCTRL_ADB_Query = New System.Windows.Forms.Button
		Me.ButtonCTRL_ADB_Disable = New System.Windows.Forms.Button
		Me.ButtonCTRL_ADB_Enable = New System.Windows.Forms.Button
		Me.GroupBox9 = New System.Windows.Forms.GroupBox
		Me.ButtonDIVERSITYQuery = New System.Windows.Forms.Button
		Me.ButtonDIVERSITYBoth = New System.Windows.Forms.Button
		Me.ButtonDIVERSITYDiv = New System.Windows.Forms.Button
		Me.TextBoxDIVERSITY = New System.Windows.Forms.TextBox
		Me.ButtonDIVERSITYMain = New System.Windows.Forms.Button
		Me.ButtonDIVERSITYDSP = New System.Windows.Forms.Button
		Me.GroupBox10 = New System.Windows.Forms.GroupBox
		Me.TextBoxDOCK = New System.Windows.Forms.TextBox
		Me.ButtonDOCK = New System.Windows.Forms.Button
		Me.GroupBoxVERIFY_EFUSE = New System.Windows.Forms.GroupBox
		Me.ButtonEFUSEProgram = New System.Windows.Forms.Button
		Me.ButtonEFUSEReady2Prog = New System.Windows.Forms.Button
		Me.ButtonEFUSEReady2Ship = New System.Windows.Forms.Button
		Me.ButtonEFUSEPartSecure = New System.Windows.Forms.Button
		Me.frmGENERIC_DSP = New System.Windows.Forms.GroupBox
		Me.txtGenericDSP = New System.Windows.Forms.RichTextBox
		Me.cmdSaveDSPData = New System.Windows.Forms.Button
		Me.cmdGENERIC_DSP = New System.Windows.Forms.Button
		Me.txtGENERIC_DSPMessage = New System.Windows.Forms.TextBox
		Me.optGENERIC_DSPNoReply = New System.Windows.Forms.RadioButton
		Me.optGENERIC_DSPReply = New System.Windows.Forms.RadioButton
		Me.txtGENERIC_DSPQueSelect = New System.Windows.Forms.TextBox
		Me.lblGenericDSPResponse = New System.Windows.Forms.Label
		Me.lblGENERIC_DSPMessage = New System.Windows.Forms.Label
		Me.lblGENERIC_DSPQue = New System.Windows.Forms.Label
		Me.GroupBox11 = New System.Windows.Forms.GroupBox
		Me.ButtonMAG = New System.Windows.Forms.Button
		Me.TextBoxMAGZAxis = New System.Windows.Forms.TextBox
		Me.TextBoxMAGYAxis = New System.Windows.Forms.TextBox
		Me.TextBoxMAGXAxis = New System.Windows.Forms.TextBox
		Me.GroupBox12 = New System.Windows.Forms.GroupBox
		Me.ButtonPROXQuery = New System.Windows.Forms.Button
		Me.ButtonPROXEnable = New System.Windows.Forms.Button
		Me.ButtonPROXDisable = New System.Windows.Forms.Button
		Me.TextBoxPROX = New System.Windows.Forms.TextBox
		Me.GroupBoxRD_ID_3G = New System.Windows.Forms.GroupBox
		Me.ButtonRD_ICPublicID = New System.Windows.Forms.Button
		Me.RadioButtonRD_ICAP = New System.Windows.Forms.RadioButton
		Me.RadioButtonRD_ICBP = New System.Windows.Forms.RadioButton
		Me.ButtonRD_ICUniqueID = New System.Windows.Forms.Button
		Me.GroupBox13 = New System.Windows.Forms.GroupBox
		Me.TextBoxRF_PROBE = New System.Windows.Forms.TextBox
		Me.ButtonRF_PROBE = New System.Windows.Forms.Button
		Me.GroupBox14 = New System.Windows.Forms.GroupBox
		Me.TextBoxCONFIG_ID = New System.Windows.Forms.TextBox
		Me.RadioButtonCONFIG_IDWrite = New System.Windows.Forms.RadioButton
		Me.RadioButtonCONFIG_IDRead = New System.Windows.Forms.RadioButton
		Me.ButtonCONFIG_ID = New System.Windows.Forms.Button
		Me.GroupBox6.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		Me.GroupBox5.SuspendLayout()
		Me.GroupBox4.SuspendLayout()
		Me.GroupBox3.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		Me.GroupBox7.SuspendLayout()
		Me.GroupBoxBT.SuspendLayout()
		Me.GroupBox8.SuspendLayout()
		Me.GroupBox9.SuspendLayout()
		Me.GroupBox10.SuspendLayout()
		Me.GroupBoxVERIFY_EFUSE.SuspendLayout()
		Me.frmGENERIC_DSP.SuspendLayout()
		Me.GroupBox11.SuspendLayout()
		Me.GroupBox12.SuspendLayout()
		Me.GroupBoxRD_ID_3G.SuspendLayout()
		Me.GroupBox13.SuspendLayout()
		Me.GroupBox14.SuspendLayout()
		Me.SuspendLayout()
		'
		'GroupBox6
		'
		Me.GroupBox6.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox6.Controls.Add(Me.ButtonAccelAccelerationSelfTest)
		Me.GroupBox6.Controls.Add(Me.ButtonAccelAccelerationNormal)
		Me.GroupBox6.Controls.Add(Me.TextBoxAccelAccelerationZ)
		Me.GroupBox6.Controls.Add(Me.TextBoxAccelAccelerationY)
		Me.GroupBox6.Controls.Add(Me.TextBoxAccelAccelerationX)
		Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox6.Location = New System.Drawing.Point(12, 12)
		Me.GroupBox6.Name = "GroupBox6"
		Me.GroupBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox6.Size = New System.Drawing.Size(194, 107)
		Me.GroupBox6.TabIndex = 156
		Me.GroupBox6.TabStop = False
		Me.GroupBox6.Text = "ACCEL"
		'
		'ButtonAccelAccelerationSelfTest
		'
		Me.ButtonAccelAccelerationSelfTest.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonAccelAccelerationSelfTest.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonAccelAccelerationSelfTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonAccelAccelerationSelfTest.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonAccelAccelerationSelfTest.Location = New System.Drawing.Point(8, 57)
		Me.ButtonAccelAccelerationSelfTest.Name = "ButtonAccelAccelerationSelfTest"
		Me.ButtonAccelAccelerationSelfTest.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonAccelAccelerationSelfTest.Size = New System.Drawing.Size(94, 44)
		Me.ButtonAccelAccelerationSelfTest.TabIndex = 52
		Me.ButtonAccelAccelerationSelfTest.Text = "Acceleration Self Test mode"
		Me.ButtonAccelAccelerationSelfTest.UseVisualStyleBackColor = False
		'
		'ButtonAccelAccelerationNormal
		'
		Me.ButtonAccelAccelerationNormal.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonAccelAccelerationNormal.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonAccelAccelerationNormal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonAccelAccelerationNormal.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonAccelAccelerationNormal.Location = New System.Drawing.Point(8, 14)
		Me.ButtonAccelAccelerationNormal.Name = "ButtonAccelAccelerationNormal"
		Me.ButtonAccelAccelerationNormal.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonAccelAccelerationNormal.Size = New System.Drawing.Size(94, 44)
		Me.ButtonAccelAccelerationNormal.TabIndex = 48
		Me.ButtonAccelAccelerationNormal.Text = "Acceleration Norm mode"
		Me.ButtonAccelAccelerationNormal.UseVisualStyleBackColor = False
		'
		'TextBoxAccelAccelerationZ
		'
		Me.TextBoxAccelAccelerationZ.AcceptsReturn = True
		Me.TextBoxAccelAccelerationZ.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxAccelAccelerationZ.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxAccelAccelerationZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxAccelAccelerationZ.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxAccelAccelerationZ.Location = New System.Drawing.Point(107, 57)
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
		Me.TextBoxAccelAccelerationY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxAccelAccelerationY.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxAccelAccelerationY.Location = New System.Drawing.Point(107, 36)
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
		Me.TextBoxAccelAccelerationX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxAccelAccelerationX.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxAccelAccelerationX.Location = New System.Drawing.Point(107, 15)
		Me.TextBoxAccelAccelerationX.MaxLength = 0
		Me.TextBoxAccelAccelerationX.Name = "TextBoxAccelAccelerationX"
		Me.TextBoxAccelAccelerationX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxAccelAccelerationX.Size = New System.Drawing.Size(81, 20)
		Me.TextBoxAccelAccelerationX.TabIndex = 49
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
		Me.GroupBox1.Location = New System.Drawing.Point(422, 1)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox1.Size = New System.Drawing.Size(489, 444)
		Me.GroupBox1.TabIndex = 157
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
		Me.GroupBox3.Size = New System.Drawing.Size(192, 61)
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
		Me.TextBoxAUDIOMediaFile.Size = New System.Drawing.Size(140, 20)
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
		Me.TextBoxAUDIOVolume.Location = New System.Drawing.Point(359, 218)
		Me.TextBoxAUDIOVolume.Name = "TextBoxAUDIOVolume"
		Me.TextBoxAUDIOVolume.Size = New System.Drawing.Size(46, 18)
		Me.TextBoxAUDIOVolume.TabIndex = 155
		Me.TextBoxAUDIOVolume.Text = "100"
		Me.TextBoxAUDIOVolume.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Location = New System.Drawing.Point(296, 219)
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
		Me.ComboBoxAUDIOInput.Items.AddRange(New Object() {"00 - Primary Handset Mic", "01 - x.5mm Headset Mic", "02 - EMU Headset Mic", "03 - Secondary Handset Mic", "04 - Bluetooth", "05 - FM Analog", "06 - FM Digital", "07 - x.5mm TTY-Full", "99 -  (Manual Entry)"})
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
		Me.ComboBoxAUDIOOutput.Items.AddRange(New Object() {"00 - Internal Earpiece", "01 - Mono/Dual Alert", "02 - Speakerphone", "03 - Stereo x.5mm Spkr", "04 - Mono x.5mm Spkr", "05 - Stereo EMU Spkr", "06 - Mono EMU Spkr", "07 - Mono Bluetooth", "08 - x.5mm TTY-Full", "09 - HDMI", "99 - (Manual Entry)"})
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
		'GroupBox7
		'
		Me.GroupBox7.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox7.Controls.Add(Me.TextBoxBACKUP_RESTORE)
		Me.GroupBox7.Controls.Add(Me.ButtonBACKUP_RESTORE_Query)
		Me.GroupBox7.Controls.Add(Me.ButtonBACKUP_RESTORE_Restore)
		Me.GroupBox7.Controls.Add(Me.ButtonBACKUP_RESTORE_Backup)
		Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox7.Location = New System.Drawing.Point(12, 125)
		Me.GroupBox7.Name = "GroupBox7"
		Me.GroupBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox7.Size = New System.Drawing.Size(122, 107)
		Me.GroupBox7.TabIndex = 158
		Me.GroupBox7.TabStop = False
		Me.GroupBox7.Text = "BACKUP_RESTORE"
		'
		'TextBoxBACKUP_RESTORE
		'
		Me.TextBoxBACKUP_RESTORE.AcceptsReturn = True
		Me.TextBoxBACKUP_RESTORE.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxBACKUP_RESTORE.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxBACKUP_RESTORE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxBACKUP_RESTORE.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxBACKUP_RESTORE.Location = New System.Drawing.Point(6, 77)
		Me.TextBoxBACKUP_RESTORE.MaxLength = 0
		Me.TextBoxBACKUP_RESTORE.Name = "TextBoxBACKUP_RESTORE"
		Me.TextBoxBACKUP_RESTORE.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxBACKUP_RESTORE.Size = New System.Drawing.Size(110, 20)
		Me.TextBoxBACKUP_RESTORE.TabIndex = 54
		'
		'ButtonBACKUP_RESTORE_Query
		'
		Me.ButtonBACKUP_RESTORE_Query.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonBACKUP_RESTORE_Query.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonBACKUP_RESTORE_Query.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonBACKUP_RESTORE_Query.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonBACKUP_RESTORE_Query.Location = New System.Drawing.Point(10, 53)
		Me.ButtonBACKUP_RESTORE_Query.Name = "ButtonBACKUP_RESTORE_Query"
		Me.ButtonBACKUP_RESTORE_Query.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonBACKUP_RESTORE_Query.Size = New System.Drawing.Size(94, 20)
		Me.ButtonBACKUP_RESTORE_Query.TabIndex = 53
		Me.ButtonBACKUP_RESTORE_Query.Text = "Query"
		Me.ButtonBACKUP_RESTORE_Query.UseVisualStyleBackColor = False
		'
		'ButtonBACKUP_RESTORE_Restore
		'
		Me.ButtonBACKUP_RESTORE_Restore.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonBACKUP_RESTORE_Restore.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonBACKUP_RESTORE_Restore.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonBACKUP_RESTORE_Restore.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonBACKUP_RESTORE_Restore.Location = New System.Drawing.Point(10, 34)
		Me.ButtonBACKUP_RESTORE_Restore.Name = "ButtonBACKUP_RESTORE_Restore"
		Me.ButtonBACKUP_RESTORE_Restore.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonBACKUP_RESTORE_Restore.Size = New System.Drawing.Size(94, 20)
		Me.ButtonBACKUP_RESTORE_Restore.TabIndex = 52
		Me.ButtonBACKUP_RESTORE_Restore.Text = "Restore"
		Me.ButtonBACKUP_RESTORE_Restore.UseVisualStyleBackColor = False
		'
		'ButtonBACKUP_RESTORE_Backup
		'
		Me.ButtonBACKUP_RESTORE_Backup.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonBACKUP_RESTORE_Backup.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonBACKUP_RESTORE_Backup.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonBACKUP_RESTORE_Backup.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonBACKUP_RESTORE_Backup.Location = New System.Drawing.Point(10, 15)
		Me.ButtonBACKUP_RESTORE_Backup.Name = "ButtonBACKUP_RESTORE_Backup"
		Me.ButtonBACKUP_RESTORE_Backup.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonBACKUP_RESTORE_Backup.Size = New System.Drawing.Size(94, 20)
		Me.ButtonBACKUP_RESTORE_Backup.TabIndex = 48
		Me.ButtonBACKUP_RESTORE_Backup.Text = "Backup"
		Me.ButtonBACKUP_RESTORE_Backup.UseVisualStyleBackColor = False
		'
		'GroupBoxBT
		'
		Me.GroupBoxBT.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBoxBT.Controls.Add(Me.TextBoxBTPollData)
		Me.GroupBoxBT.Controls.Add(Me.LabelBTPollData)
		Me.GroupBoxBT.Controls.Add(Me.ComboBoxBTParam)
		Me.GroupBoxBT.Controls.Add(Me.TextBoxBTDataToRadio)
		Me.GroupBoxBT.Controls.Add(Me.TextBoxBTDataFromRadio)
		Me.GroupBoxBT.Controls.Add(Me.ButtonBT)
		Me.GroupBoxBT.Controls.Add(Me.CheckBoxBTPoll)
		Me.GroupBoxBT.Controls.Add(Me.LabelBTDataFromRadio)
		Me.GroupBoxBT.Controls.Add(Me.LabelBTParam)
		Me.GroupBoxBT.Controls.Add(Me.LabelBTDataToRadio)
		Me.GroupBoxBT.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBoxBT.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBoxBT.Location = New System.Drawing.Point(2, 238)
		Me.GroupBoxBT.Name = "GroupBoxBT"
		Me.GroupBoxBT.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBoxBT.Size = New System.Drawing.Size(264, 184)
		Me.GroupBoxBT.TabIndex = 159
		Me.GroupBoxBT.TabStop = False
		Me.GroupBoxBT.Text = "BT"
		'
		'TextBoxBTPollData
		'
		Me.TextBoxBTPollData.AcceptsReturn = True
		Me.TextBoxBTPollData.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxBTPollData.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxBTPollData.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxBTPollData.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxBTPollData.Location = New System.Drawing.Point(80, 144)
		Me.TextBoxBTPollData.MaxLength = 0
		Me.TextBoxBTPollData.Multiline = True
		Me.TextBoxBTPollData.Name = "TextBoxBTPollData"
		Me.TextBoxBTPollData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxBTPollData.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
		Me.TextBoxBTPollData.Size = New System.Drawing.Size(161, 37)
		Me.TextBoxBTPollData.TabIndex = 104
		Me.TextBoxBTPollData.WordWrap = False
		'
		'LabelBTPollData
		'
		Me.LabelBTPollData.BackColor = System.Drawing.SystemColors.Control
		Me.LabelBTPollData.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelBTPollData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelBTPollData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelBTPollData.Location = New System.Drawing.Point(8, 144)
		Me.LabelBTPollData.Name = "LabelBTPollData"
		Me.LabelBTPollData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelBTPollData.Size = New System.Drawing.Size(70, 17)
		Me.LabelBTPollData.TabIndex = 105
		Me.LabelBTPollData.Text = "Poll Data:"
		Me.LabelBTPollData.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'ComboBoxBTParam
		'
		Me.ComboBoxBTParam.BackColor = System.Drawing.SystemColors.Window
		Me.ComboBoxBTParam.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboBoxBTParam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxBTParam.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboBoxBTParam.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboBoxBTParam.Items.AddRange(New Object() {"11 - HCI Command", "91 - HCI test mode", "92 - L2CAP test mode", "93 - BT trans test mode", "94 - Start BT, Test Firmware", "95 - Start BT, Normal Firmware", "96 - Terminate BT", "97 - Set BT_WAKE pin Assert", "98 - Set BT_WAKE pin Disassert", "99 - Read BT_HT_WAKE pin", "9A - L2CAP Echo Request", "9B - BT Pairing", "FF - (Manual Entry)"})
		Me.ComboBoxBTParam.Location = New System.Drawing.Point(56, 14)
		Me.ComboBoxBTParam.Name = "ComboBoxBTParam"
		Me.ComboBoxBTParam.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboBoxBTParam.Size = New System.Drawing.Size(145, 21)
		Me.ComboBoxBTParam.TabIndex = 26
		'
		'TextBoxBTDataToRadio
		'
		Me.TextBoxBTDataToRadio.AcceptsReturn = True
		Me.TextBoxBTDataToRadio.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxBTDataToRadio.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxBTDataToRadio.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxBTDataToRadio.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxBTDataToRadio.Location = New System.Drawing.Point(74, 39)
		Me.TextBoxBTDataToRadio.MaxLength = 0
		Me.TextBoxBTDataToRadio.Multiline = True
		Me.TextBoxBTDataToRadio.Name = "TextBoxBTDataToRadio"
		Me.TextBoxBTDataToRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxBTDataToRadio.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
		Me.TextBoxBTDataToRadio.Size = New System.Drawing.Size(161, 37)
		Me.TextBoxBTDataToRadio.TabIndex = 25
		Me.TextBoxBTDataToRadio.WordWrap = False
		'
		'TextBoxBTDataFromRadio
		'
		Me.TextBoxBTDataFromRadio.AcceptsReturn = True
		Me.TextBoxBTDataFromRadio.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxBTDataFromRadio.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxBTDataFromRadio.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxBTDataFromRadio.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxBTDataFromRadio.Location = New System.Drawing.Point(74, 81)
		Me.TextBoxBTDataFromRadio.MaxLength = 0
		Me.TextBoxBTDataFromRadio.Multiline = True
		Me.TextBoxBTDataFromRadio.Name = "TextBoxBTDataFromRadio"
		Me.TextBoxBTDataFromRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxBTDataFromRadio.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
		Me.TextBoxBTDataFromRadio.Size = New System.Drawing.Size(161, 37)
		Me.TextBoxBTDataFromRadio.TabIndex = 24
		Me.TextBoxBTDataFromRadio.WordWrap = False
		'
		'ButtonBT
		'
		Me.ButtonBT.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonBT.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonBT.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonBT.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonBT.Location = New System.Drawing.Point(204, 14)
		Me.ButtonBT.Name = "ButtonBT"
		Me.ButtonBT.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonBT.Size = New System.Drawing.Size(54, 21)
		Me.ButtonBT.TabIndex = 23
		Me.ButtonBT.Text = "Execute"
		Me.ButtonBT.UseVisualStyleBackColor = False
		'
		'CheckBoxBTPoll
		'
		Me.CheckBoxBTPoll.BackColor = System.Drawing.SystemColors.Control
		Me.CheckBoxBTPoll.Cursor = System.Windows.Forms.Cursors.Default
		Me.CheckBoxBTPoll.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBoxBTPoll.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckBoxBTPoll.Location = New System.Drawing.Point(80, 120)
		Me.CheckBoxBTPoll.Name = "CheckBoxBTPoll"
		Me.CheckBoxBTPoll.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckBoxBTPoll.Size = New System.Drawing.Size(169, 17)
		Me.CheckBoxBTPoll.TabIndex = 22
		Me.CheckBoxBTPoll.Text = "Poll Port After Command"
		Me.CheckBoxBTPoll.UseVisualStyleBackColor = False
		'
		'LabelBTDataFromRadio
		'
		Me.LabelBTDataFromRadio.BackColor = System.Drawing.SystemColors.Control
		Me.LabelBTDataFromRadio.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelBTDataFromRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelBTDataFromRadio.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelBTDataFromRadio.Location = New System.Drawing.Point(2, 84)
		Me.LabelBTDataFromRadio.Name = "LabelBTDataFromRadio"
		Me.LabelBTDataFromRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelBTDataFromRadio.Size = New System.Drawing.Size(70, 17)
		Me.LabelBTDataFromRadio.TabIndex = 29
		Me.LabelBTDataFromRadio.Text = "FROM Radio: "
		Me.LabelBTDataFromRadio.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelBTParam
		'
		Me.LabelBTParam.BackColor = System.Drawing.SystemColors.Control
		Me.LabelBTParam.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelBTParam.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelBTParam.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelBTParam.Location = New System.Drawing.Point(8, 16)
		Me.LabelBTParam.Name = "LabelBTParam"
		Me.LabelBTParam.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelBTParam.Size = New System.Drawing.Size(40, 13)
		Me.LabelBTParam.TabIndex = 28
		Me.LabelBTParam.Text = "Param:  "
		Me.LabelBTParam.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'LabelBTDataToRadio
		'
		Me.LabelBTDataToRadio.BackColor = System.Drawing.SystemColors.Control
		Me.LabelBTDataToRadio.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelBTDataToRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelBTDataToRadio.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelBTDataToRadio.Location = New System.Drawing.Point(16, 42)
		Me.LabelBTDataToRadio.Name = "LabelBTDataToRadio"
		Me.LabelBTDataToRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelBTDataToRadio.Size = New System.Drawing.Size(55, 17)
		Me.LabelBTDataToRadio.TabIndex = 27
		Me.LabelBTDataToRadio.Text = "TO Radio: "
		Me.LabelBTDataToRadio.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'GroupBox8
		'
		Me.GroupBox8.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox8.Controls.Add(Me.TextBoxCTRL_ADB)
		Me.GroupBox8.Controls.Add(Me.ButtonCTRL_ADB_Query)
		Me.GroupBox8.Controls.Add(Me.ButtonCTRL_ADB_Disable)
		Me.GroupBox8.Controls.Add(Me.ButtonCTRL_ADB_Enable)
		Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox8.Location = New System.Drawing.Point(134, 132)
		Me.GroupBox8.Name = "GroupBox8"
		Me.GroupBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox8.Size = New System.Drawing.Size(122, 107)
		Me.GroupBox8.TabIndex = 160
		Me.GroupBox8.TabStop = False
		Me.GroupBox8.Text = "CTRL_ADB"
		'
		'TextBoxCTRL_ADB
		'
		Me.TextBoxCTRL_ADB.AcceptsReturn = True
		Me.TextBoxCTRL_ADB.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxCTRL_ADB.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxCTRL_ADB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxCTRL_ADB.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxCTRL_ADB.Location = New System.Drawing.Point(6, 77)
		Me.TextBoxCTRL_ADB.MaxLength = 0
		Me.TextBoxCTRL_ADB.Name = "TextBoxCTRL_ADB"
		Me.TextBoxCTRL_ADB.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxCTRL_ADB.Size = New System.Drawing.Size(110, 20)
		Me.TextBoxCTRL_ADB.TabIndex = 54
		'
		'ButtonCTRL_ADB_Query
		'
		Me.ButtonCTRL_ADB_Query.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonCTRL_ADB_Query.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonCTRL_ADB_Query.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonCTRL_ADB_Query.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonCTRL_ADB_Query.Location = New System.Drawing.Point(10, 53)
		Me.ButtonCTRL_ADB_Query.Name = "ButtonCTRL_ADB_Query"
		Me.ButtonCTRL_ADB_Query.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonCTRL_ADB_Query.Size = New System.Drawing.Size(94, 20)
		Me.ButtonCTRL_ADB_Query.TabIndex = 53
		Me.ButtonCTRL_ADB_Query.Text = "Query"
		Me.ButtonCTRL_ADB_Query.UseVisualStyleBackColor = False
		'
		'ButtonCTRL_ADB_Disable
		'
		Me.ButtonCTRL_ADB_Disable.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonCTRL_ADB_Disable.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonCTRL_ADB_Disable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonCTRL_ADB_Disable.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonCTRL_ADB_Disable.Location = New System.Drawing.Point(10, 34)
		Me.ButtonCTRL_ADB_Disable.Name = "ButtonCTRL_ADB_Disable"
		Me.ButtonCTRL_ADB_Disable.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonCTRL_ADB_Disable.Size = New System.Drawing.Size(94, 20)
		Me.ButtonCTRL_ADB_Disable.TabIndex = 52
		Me.ButtonCTRL_ADB_Disable.Text = "Disable ADB"
		Me.ButtonCTRL_ADB_Disable.UseVisualStyleBackColor = False
		'
		'ButtonCTRL_ADB_Enable
		'
		Me.ButtonCTRL_ADB_Enable.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonCTRL_ADB_Enable.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonCTRL_ADB_Enable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonCTRL_ADB_Enable.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonCTRL_ADB_Enable.Location = New System.Drawing.Point(10, 15)
		Me.ButtonCTRL_ADB_Enable.Name = "ButtonCTRL_ADB_Enable"
		Me.ButtonCTRL_ADB_Enable.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonCTRL_ADB_Enable.Size = New System.Drawing.Size(94, 20)
		Me.ButtonCTRL_ADB_Enable.TabIndex = 48
		Me.ButtonCTRL_ADB_Enable.Text = "Enable ADB"
		Me.ButtonCTRL_ADB_Enable.UseVisualStyleBackColor = False
		'
		'GroupBox9
		'
		Me.GroupBox9.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox9.Controls.Add(Me.ButtonDIVERSITYQuery)
		Me.GroupBox9.Controls.Add(Me.ButtonDIVERSITYBoth)
		Me.GroupBox9.Controls.Add(Me.ButtonDIVERSITYDiv)
		Me.GroupBox9.Controls.Add(Me.TextBoxDIVERSITY)
		Me.GroupBox9.Controls.Add(Me.ButtonDIVERSITYMain)
		Me.GroupBox9.Controls.Add(Me.ButtonDIVERSITYDSP)
		Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox9.Location = New System.Drawing.Point(212, 1)
		Me.GroupBox9.Name = "GroupBox9"
		Me.GroupBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox9.Size = New System.Drawing.Size(122, 135)
		Me.GroupBox9.TabIndex = 161
		Me.GroupBox9.TabStop = False
		Me.GroupBox9.Text = "DIVERSITY"
		'
		'ButtonDIVERSITYQuery
		'
		Me.ButtonDIVERSITYQuery.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonDIVERSITYQuery.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonDIVERSITYQuery.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonDIVERSITYQuery.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonDIVERSITYQuery.Location = New System.Drawing.Point(10, 91)
		Me.ButtonDIVERSITYQuery.Name = "ButtonDIVERSITYQuery"
		Me.ButtonDIVERSITYQuery.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonDIVERSITYQuery.Size = New System.Drawing.Size(94, 20)
		Me.ButtonDIVERSITYQuery.TabIndex = 53
		Me.ButtonDIVERSITYQuery.Text = "Query"
		Me.ButtonDIVERSITYQuery.UseVisualStyleBackColor = False
		'
		'ButtonDIVERSITYBoth
		'
		Me.ButtonDIVERSITYBoth.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonDIVERSITYBoth.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonDIVERSITYBoth.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonDIVERSITYBoth.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonDIVERSITYBoth.Location = New System.Drawing.Point(10, 72)
		Me.ButtonDIVERSITYBoth.Name = "ButtonDIVERSITYBoth"
		Me.ButtonDIVERSITYBoth.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonDIVERSITYBoth.Size = New System.Drawing.Size(94, 20)
		Me.ButtonDIVERSITYBoth.TabIndex = 56
		Me.ButtonDIVERSITYBoth.Text = "Both"
		Me.ButtonDIVERSITYBoth.UseVisualStyleBackColor = False
		'
		'ButtonDIVERSITYDiv
		'
		Me.ButtonDIVERSITYDiv.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonDIVERSITYDiv.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonDIVERSITYDiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonDIVERSITYDiv.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonDIVERSITYDiv.Location = New System.Drawing.Point(10, 53)
		Me.ButtonDIVERSITYDiv.Name = "ButtonDIVERSITYDiv"
		Me.ButtonDIVERSITYDiv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonDIVERSITYDiv.Size = New System.Drawing.Size(94, 20)
		Me.ButtonDIVERSITYDiv.TabIndex = 55
		Me.ButtonDIVERSITYDiv.Text = "Div Only"
		Me.ButtonDIVERSITYDiv.UseVisualStyleBackColor = False
		'
		'TextBoxDIVERSITY
		'
		Me.TextBoxDIVERSITY.AcceptsReturn = True
		Me.TextBoxDIVERSITY.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDIVERSITY.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDIVERSITY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDIVERSITY.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDIVERSITY.Location = New System.Drawing.Point(6, 112)
		Me.TextBoxDIVERSITY.MaxLength = 0
		Me.TextBoxDIVERSITY.Name = "TextBoxDIVERSITY"
		Me.TextBoxDIVERSITY.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDIVERSITY.Size = New System.Drawing.Size(110, 20)
		Me.TextBoxDIVERSITY.TabIndex = 54
		'
		'ButtonDIVERSITYMain
		'
		Me.ButtonDIVERSITYMain.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonDIVERSITYMain.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonDIVERSITYMain.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonDIVERSITYMain.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonDIVERSITYMain.Location = New System.Drawing.Point(10, 34)
		Me.ButtonDIVERSITYMain.Name = "ButtonDIVERSITYMain"
		Me.ButtonDIVERSITYMain.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonDIVERSITYMain.Size = New System.Drawing.Size(94, 20)
		Me.ButtonDIVERSITYMain.TabIndex = 52
		Me.ButtonDIVERSITYMain.Text = "Main Only"
		Me.ButtonDIVERSITYMain.UseVisualStyleBackColor = False
		'
		'ButtonDIVERSITYDSP
		'
		Me.ButtonDIVERSITYDSP.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonDIVERSITYDSP.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonDIVERSITYDSP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonDIVERSITYDSP.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonDIVERSITYDSP.Location = New System.Drawing.Point(10, 15)
		Me.ButtonDIVERSITYDSP.Name = "ButtonDIVERSITYDSP"
		Me.ButtonDIVERSITYDSP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonDIVERSITYDSP.Size = New System.Drawing.Size(94, 20)
		Me.ButtonDIVERSITYDSP.TabIndex = 48
		Me.ButtonDIVERSITYDSP.Text = "DSP"
		Me.ButtonDIVERSITYDSP.UseVisualStyleBackColor = False
		'
		'GroupBox10
		'
		Me.GroupBox10.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox10.Controls.Add(Me.TextBoxDOCK)
		Me.GroupBox10.Controls.Add(Me.ButtonDOCK)
		Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox10.Location = New System.Drawing.Point(6, 425)
		Me.GroupBox10.Name = "GroupBox10"
		Me.GroupBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox10.Size = New System.Drawing.Size(122, 79)
		Me.GroupBox10.TabIndex = 162
		Me.GroupBox10.TabStop = False
		Me.GroupBox10.Text = "DOCK"
		'
		'TextBoxDOCK
		'
		Me.TextBoxDOCK.AcceptsReturn = True
		Me.TextBoxDOCK.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxDOCK.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxDOCK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxDOCK.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxDOCK.Location = New System.Drawing.Point(6, 42)
		Me.TextBoxDOCK.MaxLength = 0
		Me.TextBoxDOCK.Name = "TextBoxDOCK"
		Me.TextBoxDOCK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxDOCK.Size = New System.Drawing.Size(110, 20)
		Me.TextBoxDOCK.TabIndex = 54
		'
		'ButtonDOCK
		'
		Me.ButtonDOCK.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonDOCK.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonDOCK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonDOCK.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonDOCK.Location = New System.Drawing.Point(10, 18)
		Me.ButtonDOCK.Name = "ButtonDOCK"
		Me.ButtonDOCK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonDOCK.Size = New System.Drawing.Size(94, 20)
		Me.ButtonDOCK.TabIndex = 53
		Me.ButtonDOCK.Text = "Query"
		Me.ButtonDOCK.UseVisualStyleBackColor = False
		'
		'GroupBoxVERIFY_EFUSE
		'
		Me.GroupBoxVERIFY_EFUSE.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBoxVERIFY_EFUSE.Controls.Add(Me.ButtonEFUSEProgram)
		Me.GroupBoxVERIFY_EFUSE.Controls.Add(Me.ButtonEFUSEReady2Prog)
		Me.GroupBoxVERIFY_EFUSE.Controls.Add(Me.ButtonEFUSEReady2Ship)
		Me.GroupBoxVERIFY_EFUSE.Controls.Add(Me.ButtonEFUSEPartSecure)
		Me.GroupBoxVERIFY_EFUSE.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBoxVERIFY_EFUSE.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBoxVERIFY_EFUSE.Location = New System.Drawing.Point(128, 428)
		Me.GroupBoxVERIFY_EFUSE.Name = "GroupBoxVERIFY_EFUSE"
		Me.GroupBoxVERIFY_EFUSE.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBoxVERIFY_EFUSE.Size = New System.Drawing.Size(100, 97)
		Me.GroupBoxVERIFY_EFUSE.TabIndex = 163
		Me.GroupBoxVERIFY_EFUSE.TabStop = False
		Me.GroupBoxVERIFY_EFUSE.Text = "EFUSE"
		'
		'ButtonEFUSEProgram
		'
		Me.ButtonEFUSEProgram.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonEFUSEProgram.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonEFUSEProgram.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonEFUSEProgram.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonEFUSEProgram.Location = New System.Drawing.Point(6, 71)
		Me.ButtonEFUSEProgram.Name = "ButtonEFUSEProgram"
		Me.ButtonEFUSEProgram.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonEFUSEProgram.Size = New System.Drawing.Size(88, 20)
		Me.ButtonEFUSEProgram.TabIndex = 23
		Me.ButtonEFUSEProgram.Text = "Program"
		Me.ButtonEFUSEProgram.UseVisualStyleBackColor = False
		'
		'ButtonEFUSEReady2Prog
		'
		Me.ButtonEFUSEReady2Prog.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonEFUSEReady2Prog.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonEFUSEReady2Prog.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonEFUSEReady2Prog.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonEFUSEReady2Prog.Location = New System.Drawing.Point(6, 52)
		Me.ButtonEFUSEReady2Prog.Name = "ButtonEFUSEReady2Prog"
		Me.ButtonEFUSEReady2Prog.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonEFUSEReady2Prog.Size = New System.Drawing.Size(88, 20)
		Me.ButtonEFUSEReady2Prog.TabIndex = 22
		Me.ButtonEFUSEReady2Prog.Text = "Ready 2 Prog"
		Me.ButtonEFUSEReady2Prog.UseVisualStyleBackColor = False
		'
		'ButtonEFUSEReady2Ship
		'
		Me.ButtonEFUSEReady2Ship.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonEFUSEReady2Ship.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonEFUSEReady2Ship.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonEFUSEReady2Ship.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonEFUSEReady2Ship.Location = New System.Drawing.Point(6, 33)
		Me.ButtonEFUSEReady2Ship.Name = "ButtonEFUSEReady2Ship"
		Me.ButtonEFUSEReady2Ship.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonEFUSEReady2Ship.Size = New System.Drawing.Size(88, 20)
		Me.ButtonEFUSEReady2Ship.TabIndex = 21
		Me.ButtonEFUSEReady2Ship.Text = "Ready 2 Ship"
		Me.ButtonEFUSEReady2Ship.UseVisualStyleBackColor = False
		'
		'ButtonEFUSEPartSecure
		'
		Me.ButtonEFUSEPartSecure.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonEFUSEPartSecure.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonEFUSEPartSecure.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonEFUSEPartSecure.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonEFUSEPartSecure.Location = New System.Drawing.Point(6, 14)
		Me.ButtonEFUSEPartSecure.Name = "ButtonEFUSEPartSecure"
		Me.ButtonEFUSEPartSecure.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonEFUSEPartSecure.Size = New System.Drawing.Size(88, 20)
		Me.ButtonEFUSEPartSecure.TabIndex = 20
		Me.ButtonEFUSEPartSecure.Text = "Part Secure"
		Me.ButtonEFUSEPartSecure.UseVisualStyleBackColor = False
		'
		'frmGENERIC_DSP
		'
		Me.frmGENERIC_DSP.BackColor = System.Drawing.SystemColors.Control
		Me.frmGENERIC_DSP.Controls.Add(Me.txtGenericDSP)
		Me.frmGENERIC_DSP.Controls.Add(Me.cmdSaveDSPData)
		Me.frmGENERIC_DSP.Controls.Add(Me.cmdGENERIC_DSP)
		Me.frmGENERIC_DSP.Controls.Add(Me.txtGENERIC_DSPMessage)
		Me.frmGENERIC_DSP.Controls.Add(Me.optGENERIC_DSPNoReply)
		Me.frmGENERIC_DSP.Controls.Add(Me.optGENERIC_DSPReply)
		Me.frmGENERIC_DSP.Controls.Add(Me.txtGENERIC_DSPQueSelect)
		Me.frmGENERIC_DSP.Controls.Add(Me.lblGenericDSPResponse)
		Me.frmGENERIC_DSP.Controls.Add(Me.lblGENERIC_DSPMessage)
		Me.frmGENERIC_DSP.Controls.Add(Me.lblGENERIC_DSPQue)
		Me.frmGENERIC_DSP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmGENERIC_DSP.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmGENERIC_DSP.Location = New System.Drawing.Point(266, 139)
		Me.frmGENERIC_DSP.Name = "frmGENERIC_DSP"
		Me.frmGENERIC_DSP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmGENERIC_DSP.Size = New System.Drawing.Size(134, 225)
		Me.frmGENERIC_DSP.TabIndex = 45
		Me.frmGENERIC_DSP.TabStop = False
		Me.frmGENERIC_DSP.Text = "GENERIC_DSP"
		'
		'txtGenericDSP
		'
		Me.txtGenericDSP.Location = New System.Drawing.Point(8, 128)
		Me.txtGenericDSP.Name = "txtGenericDSP"
		Me.txtGenericDSP.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedHorizontal
		Me.txtGenericDSP.Size = New System.Drawing.Size(113, 37)
		Me.txtGenericDSP.TabIndex = 93
		Me.txtGenericDSP.Text = ""
		'
		'cmdSaveDSPData
		'
		Me.cmdSaveDSPData.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSaveDSPData.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSaveDSPData.Enabled = False
		Me.cmdSaveDSPData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSaveDSPData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSaveDSPData.Location = New System.Drawing.Point(32, 168)
		Me.cmdSaveDSPData.Name = "cmdSaveDSPData"
		Me.cmdSaveDSPData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSaveDSPData.Size = New System.Drawing.Size(74, 21)
		Me.cmdSaveDSPData.TabIndex = 92
		Me.cmdSaveDSPData.Text = "Save to File "
		Me.cmdSaveDSPData.UseVisualStyleBackColor = False
		'
		'cmdGENERIC_DSP
		'
		Me.cmdGENERIC_DSP.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGENERIC_DSP.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGENERIC_DSP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdGENERIC_DSP.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGENERIC_DSP.Location = New System.Drawing.Point(40, 200)
		Me.cmdGENERIC_DSP.Name = "cmdGENERIC_DSP"
		Me.cmdGENERIC_DSP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGENERIC_DSP.Size = New System.Drawing.Size(57, 21)
		Me.cmdGENERIC_DSP.TabIndex = 51
		Me.cmdGENERIC_DSP.Text = "Execute"
		Me.cmdGENERIC_DSP.UseVisualStyleBackColor = False
		'
		'txtGENERIC_DSPMessage
		'
		Me.txtGENERIC_DSPMessage.AcceptsReturn = True
		Me.txtGENERIC_DSPMessage.BackColor = System.Drawing.SystemColors.Window
		Me.txtGENERIC_DSPMessage.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGENERIC_DSPMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtGENERIC_DSPMessage.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGENERIC_DSPMessage.Location = New System.Drawing.Point(60, 80)
		Me.txtGENERIC_DSPMessage.MaxLength = 0
		Me.txtGENERIC_DSPMessage.Name = "txtGENERIC_DSPMessage"
		Me.txtGENERIC_DSPMessage.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGENERIC_DSPMessage.Size = New System.Drawing.Size(57, 20)
		Me.txtGENERIC_DSPMessage.TabIndex = 49
		'
		'optGENERIC_DSPNoReply
		'
		Me.optGENERIC_DSPNoReply.BackColor = System.Drawing.SystemColors.Control
		Me.optGENERIC_DSPNoReply.Checked = True
		Me.optGENERIC_DSPNoReply.Cursor = System.Windows.Forms.Cursors.Default
		Me.optGENERIC_DSPNoReply.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optGENERIC_DSPNoReply.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optGENERIC_DSPNoReply.Location = New System.Drawing.Point(8, 56)
		Me.optGENERIC_DSPNoReply.Name = "optGENERIC_DSPNoReply"
		Me.optGENERIC_DSPNoReply.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optGENERIC_DSPNoReply.Size = New System.Drawing.Size(89, 17)
		Me.optGENERIC_DSPNoReply.TabIndex = 48
		Me.optGENERIC_DSPNoReply.TabStop = True
		Me.optGENERIC_DSPNoReply.Text = "No Reply"
		Me.optGENERIC_DSPNoReply.UseVisualStyleBackColor = False
		'
		'optGENERIC_DSPReply
		'
		Me.optGENERIC_DSPReply.BackColor = System.Drawing.SystemColors.Control
		Me.optGENERIC_DSPReply.Cursor = System.Windows.Forms.Cursors.Default
		Me.optGENERIC_DSPReply.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optGENERIC_DSPReply.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optGENERIC_DSPReply.Location = New System.Drawing.Point(8, 40)
		Me.optGENERIC_DSPReply.Name = "optGENERIC_DSPReply"
		Me.optGENERIC_DSPReply.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optGENERIC_DSPReply.Size = New System.Drawing.Size(89, 17)
		Me.optGENERIC_DSPReply.TabIndex = 47
		Me.optGENERIC_DSPReply.TabStop = True
		Me.optGENERIC_DSPReply.Text = "Expect Reply"
		Me.optGENERIC_DSPReply.UseVisualStyleBackColor = False
		'
		'txtGENERIC_DSPQueSelect
		'
		Me.txtGENERIC_DSPQueSelect.AcceptsReturn = True
		Me.txtGENERIC_DSPQueSelect.BackColor = System.Drawing.SystemColors.Window
		Me.txtGENERIC_DSPQueSelect.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGENERIC_DSPQueSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtGENERIC_DSPQueSelect.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGENERIC_DSPQueSelect.Location = New System.Drawing.Point(67, 16)
		Me.txtGENERIC_DSPQueSelect.MaxLength = 2
		Me.txtGENERIC_DSPQueSelect.Name = "txtGENERIC_DSPQueSelect"
		Me.txtGENERIC_DSPQueSelect.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGENERIC_DSPQueSelect.Size = New System.Drawing.Size(25, 20)
		Me.txtGENERIC_DSPQueSelect.TabIndex = 45
		Me.txtGENERIC_DSPQueSelect.Text = "00"
		Me.txtGENERIC_DSPQueSelect.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'lblGenericDSPResponse
		'
		Me.lblGenericDSPResponse.BackColor = System.Drawing.SystemColors.Control
		Me.lblGenericDSPResponse.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGenericDSPResponse.Enabled = False
		Me.lblGenericDSPResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGenericDSPResponse.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGenericDSPResponse.Location = New System.Drawing.Point(16, 112)
		Me.lblGenericDSPResponse.Name = "lblGenericDSPResponse"
		Me.lblGenericDSPResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGenericDSPResponse.Size = New System.Drawing.Size(73, 17)
		Me.lblGenericDSPResponse.TabIndex = 91
		Me.lblGenericDSPResponse.Text = "Response:"
		'
		'lblGENERIC_DSPMessage
		'
		Me.lblGENERIC_DSPMessage.BackColor = System.Drawing.SystemColors.Control
		Me.lblGENERIC_DSPMessage.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGENERIC_DSPMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGENERIC_DSPMessage.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGENERIC_DSPMessage.Location = New System.Drawing.Point(8, 80)
		Me.lblGENERIC_DSPMessage.Name = "lblGENERIC_DSPMessage"
		Me.lblGENERIC_DSPMessage.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGENERIC_DSPMessage.Size = New System.Drawing.Size(54, 17)
		Me.lblGENERIC_DSPMessage.TabIndex = 50
		Me.lblGENERIC_DSPMessage.Text = "Message:"
		Me.lblGENERIC_DSPMessage.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'lblGENERIC_DSPQue
		'
		Me.lblGENERIC_DSPQue.BackColor = System.Drawing.SystemColors.Control
		Me.lblGENERIC_DSPQue.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGENERIC_DSPQue.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGENERIC_DSPQue.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGENERIC_DSPQue.Location = New System.Drawing.Point(8, 16)
		Me.lblGENERIC_DSPQue.Name = "lblGENERIC_DSPQue"
		Me.lblGENERIC_DSPQue.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGENERIC_DSPQue.Size = New System.Drawing.Size(62, 17)
		Me.lblGENERIC_DSPQue.TabIndex = 46
		Me.lblGENERIC_DSPQue.Text = "Que Select:"
		Me.lblGENERIC_DSPQue.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'GroupBox11
		'
		Me.GroupBox11.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox11.Controls.Add(Me.ButtonMAG)
		Me.GroupBox11.Controls.Add(Me.TextBoxMAGZAxis)
		Me.GroupBox11.Controls.Add(Me.TextBoxMAGYAxis)
		Me.GroupBox11.Controls.Add(Me.TextBoxMAGXAxis)
		Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox11.Location = New System.Drawing.Point(228, 425)
		Me.GroupBox11.Name = "GroupBox11"
		Me.GroupBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox11.Size = New System.Drawing.Size(194, 100)
		Me.GroupBox11.TabIndex = 157
		Me.GroupBox11.TabStop = False
		Me.GroupBox11.Text = "MAG"
		'
		'ButtonMAG
		'
		Me.ButtonMAG.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonMAG.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonMAG.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonMAG.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonMAG.Location = New System.Drawing.Point(7, 14)
		Me.ButtonMAG.Name = "ButtonMAG"
		Me.ButtonMAG.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonMAG.Size = New System.Drawing.Size(94, 24)
		Me.ButtonMAG.TabIndex = 48
		Me.ButtonMAG.Text = "Execute"
		Me.ButtonMAG.UseVisualStyleBackColor = False
		'
		'TextBoxMAGZAxis
		'
		Me.TextBoxMAGZAxis.AcceptsReturn = True
		Me.TextBoxMAGZAxis.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxMAGZAxis.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxMAGZAxis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxMAGZAxis.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxMAGZAxis.Location = New System.Drawing.Point(107, 57)
		Me.TextBoxMAGZAxis.MaxLength = 0
		Me.TextBoxMAGZAxis.Name = "TextBoxMAGZAxis"
		Me.TextBoxMAGZAxis.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxMAGZAxis.Size = New System.Drawing.Size(81, 20)
		Me.TextBoxMAGZAxis.TabIndex = 51
		'
		'TextBoxMAGYAxis
		'
		Me.TextBoxMAGYAxis.AcceptsReturn = True
		Me.TextBoxMAGYAxis.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxMAGYAxis.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxMAGYAxis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxMAGYAxis.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxMAGYAxis.Location = New System.Drawing.Point(107, 36)
		Me.TextBoxMAGYAxis.MaxLength = 0
		Me.TextBoxMAGYAxis.Name = "TextBoxMAGYAxis"
		Me.TextBoxMAGYAxis.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxMAGYAxis.Size = New System.Drawing.Size(81, 20)
		Me.TextBoxMAGYAxis.TabIndex = 50
		'
		'TextBoxMAGXAxis
		'
		Me.TextBoxMAGXAxis.AcceptsReturn = True
		Me.TextBoxMAGXAxis.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxMAGXAxis.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxMAGXAxis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxMAGXAxis.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxMAGXAxis.Location = New System.Drawing.Point(107, 15)
		Me.TextBoxMAGXAxis.MaxLength = 0
		Me.TextBoxMAGXAxis.Name = "TextBoxMAGXAxis"
		Me.TextBoxMAGXAxis.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxMAGXAxis.Size = New System.Drawing.Size(81, 20)
		Me.TextBoxMAGXAxis.TabIndex = 49
		'
		'GroupBox12
		'
		Me.GroupBox12.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox12.Controls.Add(Me.ButtonPROXQuery)
		Me.GroupBox12.Controls.Add(Me.ButtonPROXEnable)
		Me.GroupBox12.Controls.Add(Me.ButtonPROXDisable)
		Me.GroupBox12.Controls.Add(Me.TextBoxPROX)
		Me.GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox12.Location = New System.Drawing.Point(425, 445)
		Me.GroupBox12.Name = "GroupBox12"
		Me.GroupBox12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox12.Size = New System.Drawing.Size(194, 82)
		Me.GroupBox12.TabIndex = 158
		Me.GroupBox12.TabStop = False
		Me.GroupBox12.Text = "PROX"
		'
		'ButtonPROXQuery
		'
		Me.ButtonPROXQuery.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonPROXQuery.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonPROXQuery.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonPROXQuery.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonPROXQuery.Location = New System.Drawing.Point(7, 56)
		Me.ButtonPROXQuery.Name = "ButtonPROXQuery"
		Me.ButtonPROXQuery.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonPROXQuery.Size = New System.Drawing.Size(94, 22)
		Me.ButtonPROXQuery.TabIndex = 51
		Me.ButtonPROXQuery.Text = "Query"
		Me.ButtonPROXQuery.UseVisualStyleBackColor = False
		'
		'ButtonPROXEnable
		'
		Me.ButtonPROXEnable.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonPROXEnable.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonPROXEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonPROXEnable.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonPROXEnable.Location = New System.Drawing.Point(7, 35)
		Me.ButtonPROXEnable.Name = "ButtonPROXEnable"
		Me.ButtonPROXEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonPROXEnable.Size = New System.Drawing.Size(94, 22)
		Me.ButtonPROXEnable.TabIndex = 50
		Me.ButtonPROXEnable.Text = "Enable"
		Me.ButtonPROXEnable.UseVisualStyleBackColor = False
		'
		'ButtonPROXDisable
		'
		Me.ButtonPROXDisable.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonPROXDisable.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonPROXDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonPROXDisable.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonPROXDisable.Location = New System.Drawing.Point(7, 14)
		Me.ButtonPROXDisable.Name = "ButtonPROXDisable"
		Me.ButtonPROXDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonPROXDisable.Size = New System.Drawing.Size(94, 22)
		Me.ButtonPROXDisable.TabIndex = 48
		Me.ButtonPROXDisable.Text = "Disable"
		Me.ButtonPROXDisable.UseVisualStyleBackColor = False
		'
		'TextBoxPROX
		'
		Me.TextBoxPROX.AcceptsReturn = True
		Me.TextBoxPROX.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxPROX.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxPROX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxPROX.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxPROX.Location = New System.Drawing.Point(107, 15)
		Me.TextBoxPROX.MaxLength = 0
		Me.TextBoxPROX.Name = "TextBoxPROX"
		Me.TextBoxPROX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxPROX.Size = New System.Drawing.Size(81, 20)
		Me.TextBoxPROX.TabIndex = 49
		'
		'GroupBoxRD_ID_3G
		'
		Me.GroupBoxRD_ID_3G.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBoxRD_ID_3G.Controls.Add(Me.ButtonRD_ICPublicID)
		Me.GroupBoxRD_ID_3G.Controls.Add(Me.RadioButtonRD_ICAP)
		Me.GroupBoxRD_ID_3G.Controls.Add(Me.RadioButtonRD_ICBP)
		Me.GroupBoxRD_ID_3G.Controls.Add(Me.ButtonRD_ICUniqueID)
		Me.GroupBoxRD_ID_3G.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBoxRD_ID_3G.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBoxRD_ID_3G.Location = New System.Drawing.Point(335, 3)
		Me.GroupBoxRD_ID_3G.Name = "GroupBoxRD_ID_3G"
		Me.GroupBoxRD_ID_3G.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBoxRD_ID_3G.Size = New System.Drawing.Size(81, 110)
		Me.GroupBoxRD_ID_3G.TabIndex = 164
		Me.GroupBoxRD_ID_3G.TabStop = False
		Me.GroupBoxRD_ID_3G.Text = "RD_IC"
		'
		'ButtonRD_ICPublicID
		'
		Me.ButtonRD_ICPublicID.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonRD_ICPublicID.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonRD_ICPublicID.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonRD_ICPublicID.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonRD_ICPublicID.Location = New System.Drawing.Point(6, 78)
		Me.ButtonRD_ICPublicID.Name = "ButtonRD_ICPublicID"
		Me.ButtonRD_ICPublicID.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonRD_ICPublicID.Size = New System.Drawing.Size(69, 25)
		Me.ButtonRD_ICPublicID.TabIndex = 142
		Me.ButtonRD_ICPublicID.Text = "Public ID"
		Me.ButtonRD_ICPublicID.UseVisualStyleBackColor = False
		'
		'RadioButtonRD_ICAP
		'
		Me.RadioButtonRD_ICAP.AutoSize = True
		Me.RadioButtonRD_ICAP.Location = New System.Drawing.Point(13, 31)
		Me.RadioButtonRD_ICAP.Name = "RadioButtonRD_ICAP"
		Me.RadioButtonRD_ICAP.Size = New System.Drawing.Size(39, 17)
		Me.RadioButtonRD_ICAP.TabIndex = 141
		Me.RadioButtonRD_ICAP.Text = "AP"
		Me.RadioButtonRD_ICAP.UseVisualStyleBackColor = True
		'
		'RadioButtonRD_ICBP
		'
		Me.RadioButtonRD_ICBP.AutoSize = True
		Me.RadioButtonRD_ICBP.Checked = True
		Me.RadioButtonRD_ICBP.Location = New System.Drawing.Point(13, 17)
		Me.RadioButtonRD_ICBP.Name = "RadioButtonRD_ICBP"
		Me.RadioButtonRD_ICBP.Size = New System.Drawing.Size(39, 17)
		Me.RadioButtonRD_ICBP.TabIndex = 140
		Me.RadioButtonRD_ICBP.TabStop = True
		Me.RadioButtonRD_ICBP.Text = "BP"
		Me.RadioButtonRD_ICBP.UseVisualStyleBackColor = True
		'
		'ButtonRD_ICUniqueID
		'
		Me.ButtonRD_ICUniqueID.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonRD_ICUniqueID.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonRD_ICUniqueID.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonRD_ICUniqueID.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonRD_ICUniqueID.Location = New System.Drawing.Point(6, 54)
		Me.ButtonRD_ICUniqueID.Name = "ButtonRD_ICUniqueID"
		Me.ButtonRD_ICUniqueID.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonRD_ICUniqueID.Size = New System.Drawing.Size(69, 25)
		Me.ButtonRD_ICUniqueID.TabIndex = 20
		Me.ButtonRD_ICUniqueID.Text = "Unique Die"
		Me.ButtonRD_ICUniqueID.UseVisualStyleBackColor = False
		'
		'GroupBox13
		'
		Me.GroupBox13.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox13.Controls.Add(Me.TextBoxRF_PROBE)
		Me.GroupBox13.Controls.Add(Me.ButtonRF_PROBE)
		Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox13.Location = New System.Drawing.Point(619, 448)
		Me.GroupBox13.Name = "GroupBox13"
		Me.GroupBox13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox13.Size = New System.Drawing.Size(122, 79)
		Me.GroupBox13.TabIndex = 165
		Me.GroupBox13.TabStop = False
		Me.GroupBox13.Text = "RF_PROBE"
		'
		'TextBoxRF_PROBE
		'
		Me.TextBoxRF_PROBE.AcceptsReturn = True
		Me.TextBoxRF_PROBE.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxRF_PROBE.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxRF_PROBE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxRF_PROBE.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxRF_PROBE.Location = New System.Drawing.Point(6, 42)
		Me.TextBoxRF_PROBE.MaxLength = 0
		Me.TextBoxRF_PROBE.Name = "TextBoxRF_PROBE"
		Me.TextBoxRF_PROBE.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxRF_PROBE.Size = New System.Drawing.Size(110, 20)
		Me.TextBoxRF_PROBE.TabIndex = 54
		'
		'ButtonRF_PROBE
		'
		Me.ButtonRF_PROBE.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonRF_PROBE.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonRF_PROBE.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonRF_PROBE.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonRF_PROBE.Location = New System.Drawing.Point(10, 18)
		Me.ButtonRF_PROBE.Name = "ButtonRF_PROBE"
		Me.ButtonRF_PROBE.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonRF_PROBE.Size = New System.Drawing.Size(94, 20)
		Me.ButtonRF_PROBE.TabIndex = 53
		Me.ButtonRF_PROBE.Text = "Query"
		Me.ButtonRF_PROBE.UseVisualStyleBackColor = False
		'
		'GroupBox14
		'
		Me.GroupBox14.BackColor = System.Drawing.SystemColors.Control
		Me.GroupBox14.Controls.Add(Me.TextBoxCONFIG_ID)
		Me.GroupBox14.Controls.Add(Me.RadioButtonCONFIG_IDWrite)
		Me.GroupBox14.Controls.Add(Me.RadioButtonCONFIG_IDRead)
		Me.GroupBox14.Controls.Add(Me.ButtonCONFIG_ID)
		Me.GroupBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GroupBox14.Location = New System.Drawing.Point(747, 445)
		Me.GroupBox14.Name = "GroupBox14"
		Me.GroupBox14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox14.Size = New System.Drawing.Size(157, 82)
		Me.GroupBox14.TabIndex = 166
		Me.GroupBox14.TabStop = False
		Me.GroupBox14.Text = "CONFIG_ID"
		'
		'TextBoxCONFIG_ID
		'
		Me.TextBoxCONFIG_ID.AcceptsReturn = True
		Me.TextBoxCONFIG_ID.BackColor = System.Drawing.SystemColors.Window
		Me.TextBoxCONFIG_ID.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBoxCONFIG_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxCONFIG_ID.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBoxCONFIG_ID.Location = New System.Drawing.Point(67, 17)
		Me.TextBoxCONFIG_ID.MaxLength = 0
		Me.TextBoxCONFIG_ID.Name = "TextBoxCONFIG_ID"
		Me.TextBoxCONFIG_ID.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBoxCONFIG_ID.Size = New System.Drawing.Size(84, 20)
		Me.TextBoxCONFIG_ID.TabIndex = 142
		Me.TextBoxCONFIG_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'RadioButtonCONFIG_IDWrite
		'
		Me.RadioButtonCONFIG_IDWrite.AutoSize = True
		Me.RadioButtonCONFIG_IDWrite.Location = New System.Drawing.Point(11, 25)
		Me.RadioButtonCONFIG_IDWrite.Name = "RadioButtonCONFIG_IDWrite"
		Me.RadioButtonCONFIG_IDWrite.Size = New System.Drawing.Size(48, 17)
		Me.RadioButtonCONFIG_IDWrite.TabIndex = 141
		Me.RadioButtonCONFIG_IDWrite.Text = "Write"
		Me.RadioButtonCONFIG_IDWrite.UseVisualStyleBackColor = True
		'
		'RadioButtonCONFIG_IDRead
		'
		Me.RadioButtonCONFIG_IDRead.AutoSize = True
		Me.RadioButtonCONFIG_IDRead.Checked = True
		Me.RadioButtonCONFIG_IDRead.Location = New System.Drawing.Point(11, 11)
		Me.RadioButtonCONFIG_IDRead.Name = "RadioButtonCONFIG_IDRead"
		Me.RadioButtonCONFIG_IDRead.Size = New System.Drawing.Size(50, 17)
		Me.RadioButtonCONFIG_IDRead.TabIndex = 140
		Me.RadioButtonCONFIG_IDRead.TabStop = True
		Me.RadioButtonCONFIG_IDRead.Text = "Read"
		Me.RadioButtonCONFIG_IDRead.UseVisualStyleBackColor = True
		'
		'ButtonCONFIG_ID
		'
		Me.ButtonCONFIG_ID.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonCONFIG_ID.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonCONFIG_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonCONFIG_ID.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonCONFIG_ID.Location = New System.Drawing.Point(8, 50)
		Me.ButtonCONFIG_ID.Name = "ButtonCONFIG_ID"
		Me.ButtonCONFIG_ID.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonCONFIG_ID.Size = New System.Drawing.Size(69, 25)
		Me.ButtonCONFIG_ID.TabIndex = 20
		Me.ButtonCONFIG_ID.Text = "Execute"
		Me.ButtonCONFIG_ID.UseVisualStyleBackColor = False
		'
		'FormCommon_P2K_5
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(913, 530)
		Me.Controls.Add(Me.GroupBox14)
		Me.Controls.Add(Me.GroupBox13)
		Me.Controls.Add(Me.GroupBoxRD_ID_3G)
		Me.Controls.Add(Me.GroupBox12)
		Me.Controls.Add(Me.GroupBox11)
		Me.Controls.Add(Me.frmGENERIC_DSP)
		Me.Controls.Add(Me.GroupBoxVERIFY_EFUSE)
		Me.Controls.Add(Me.GroupBox10)
		Me.Controls.Add(Me.GroupBox9)
		Me.Controls.Add(Me.GroupBox8)
		Me.Controls.Add(Me.GroupBoxBT)
		Me.Controls.Add(Me.GroupBox7)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.GroupBox6)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Location = New System.Drawing.Point(0, 173)
		Me.Name = "FormCommon_P2K_5"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Form1"
		Me.GroupBox6.ResumeLayout(False)
		Me.GroupBox6.PerformLayout()
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		Me.GroupBox5.ResumeLayout(False)
		Me.GroupBox5.PerformLayout()
		Me.GroupBox4.ResumeLayout(False)
		Me.GroupBox3.ResumeLayout(False)
		Me.GroupBox3.PerformLayout()
		Me.GroupBox2.ResumeLayout(False)
		Me.GroupBox2.PerformLayout()
		Me.GroupBox7.ResumeLayout(False)
		Me.GroupBox7.PerformLayout()
		Me.GroupBoxBT.ResumeLayout(False)
		Me.GroupBoxBT.PerformLayout()
		Me.GroupBox8.ResumeLayout(False)
		Me.GroupBox8.PerformLayout()
		Me.GroupBox9.ResumeLayout(False)
		Me.GroupBox9.PerformLayout()
		Me.GroupBox10.ResumeLayout(False)
		Me.GroupBox10.PerformLayout()
		Me.GroupBoxVERIFY_EFUSE.ResumeLayout(False)
		Me.frmGENERIC_DSP.ResumeLayout(False)
		Me.frmGENERIC_DSP.PerformLayout()
		Me.GroupBox11.ResumeLayout(False)
		Me.GroupBox11.PerformLayout()
		Me.GroupBox12.ResumeLayout(False)
		Me.GroupBox12.PerformLayout()
		Me.GroupBoxRD_ID_3G.ResumeLayout(False)
		Me.GroupBoxRD_ID_3G.PerformLayout()
		Me.GroupBox13.ResumeLayout(False)
		Me.GroupBox13.PerformLayout()
		Me.GroupBox14.ResumeLayout(False)
		Me.GroupBox14.PerformLayout()
		Me.ResumeLayout(False)

    End Sub
#End Region
End Class
