<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCDMA1X_FTM14
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents ButtonSetPathDelay As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents TextBoxSetPathDelay As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonEnableRefCalDisable As System.Windows.Forms.Button
    Public WithEvents ButtonEnableRefCalEnable As System.Windows.Forms.Button
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxSetTwoToneFreqOffset As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents ButtonSetTwoToneFreqOffset As System.Windows.Forms.Button
    Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxDoCalpathRSBSubcommand As System.Windows.Forms.ComboBox
    Public WithEvents TextBoxDoCalpathRSBDoneRSB As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents ButtonDoCalpathRSB As System.Windows.Forms.Button
    Public WithEvents TextBoxDoCalpathRSBB As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents TextBoxDoCalpathRSBA As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxSetOPLLBandwidth As System.Windows.Forms.TextBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents ButtonSetOPLLBandwidth As System.Windows.Forms.Button
    Public WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxBasebandBandwidthCal As System.Windows.Forms.TextBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents ButtonBasebandBandwidthCal As System.Windows.Forms.Button
    Public WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxDoAutocalMaxPwr As System.Windows.Forms.TextBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents TextBoxDoAutocalPADAC As System.Windows.Forms.TextBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents TextBoxDoAutocalPowerIn As System.Windows.Forms.TextBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents ButtonDoAutocal As System.Windows.Forms.Button
    Public WithEvents TextBoxDoAutoCalMinPwr As System.Windows.Forms.TextBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents TextBoxDoAutocalRSBBR1 As System.Windows.Forms.TextBox
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents TextBoxDoAutocalRSBBR0 As System.Windows.Forms.TextBox
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents TextBoxDoAutocalRSBAR1 As System.Windows.Forms.TextBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents TextBoxDoAutocalRSBAR0 As System.Windows.Forms.TextBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxDoAutocalWriteNV As System.Windows.Forms.ComboBox
    Public WithEvents ButtonTxSweepCal As System.Windows.Forms.Button
    Friend WithEvents TextBoxTxSweepCalDACList As System.Windows.Forms.TextBox
    Friend WithEvents LabelDacs As System.Windows.Forms.Label
    Friend WithEvents TextBoxTxSweepCalDurationList As System.Windows.Forms.TextBox
    Friend WithEvents LabelLengthList As System.Windows.Forms.Label
    Public WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Public WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTxRSBDCSweepBetaList As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTxRSBDCSweepAlphaList As System.Windows.Forms.TextBox
    Public WithEvents ButtonTxRSBDCSweep As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTxRSBDCSweepSegmentLengthList As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTxRSBDCSweepQDCList As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTxRSBDCSweepIDCList As System.Windows.Forms.TextBox
    Public WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTxCSSweepSegmentLengthList As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTxCSSweepQDCList As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTxCSSweepIDCList As System.Windows.Forms.TextBox
    Public WithEvents ButtonTxCSSweep As System.Windows.Forms.Button
    Public WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxTx4xFMODSweepTriggerLevel As System.Windows.Forms.TextBox
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents TextBoxTx4xFMODSweepStepDuration As System.Windows.Forms.TextBox
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents ButtonTx4xFMODSweep As System.Windows.Forms.Button
    Public WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxGSMDetectorCalWriteNVFlag As System.Windows.Forms.ComboBox
    Public WithEvents TextBoxGSMDetectorCalTolerance As System.Windows.Forms.TextBox
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents TextBoxGSMDetectorCalTargetDetector As System.Windows.Forms.TextBox
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents ButtonGSMDetectorCal As System.Windows.Forms.Button
    Public WithEvents TextBoxGSMDetectorCalFinalDetector As System.Windows.Forms.TextBox
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents TextBoxGSMDetectorCalGainSetting As System.Windows.Forms.TextBox
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents GroupBoxLoadRfNv As System.Windows.Forms.GroupBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBoxLoadRfNv = New System.Windows.Forms.GroupBox()
        Me.TextBoxSetPathDelay = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonSetPathDelay = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ButtonEnableRefCalDisable = New System.Windows.Forms.Button()
        Me.ButtonEnableRefCalEnable = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBoxSetTwoToneFreqOffset = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ButtonSetTwoToneFreqOffset = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBoxDoCalpathRSBB = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBoxDoCalpathRSBA = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBoxDoCalpathRSBSubcommand = New System.Windows.Forms.ComboBox()
        Me.TextBoxDoCalpathRSBDoneRSB = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ButtonDoCalpathRSB = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TextBoxSetOPLLBandwidth = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ButtonSetOPLLBandwidth = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.TextBoxBasebandBandwidthCal = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ButtonBasebandBandwidthCal = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TextBoxDoAutocalMaxPwr = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBoxDoAutocalPADAC = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBoxDoAutocalPowerIn = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ButtonDoAutocal = New System.Windows.Forms.Button()
        Me.TextBoxDoAutoCalMinPwr = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ComboBoxDoAutocalWriteNV = New System.Windows.Forms.ComboBox()
        Me.TextBoxDoAutocalRSBAR1 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBoxDoAutocalRSBAR0 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBoxDoAutocalRSBBR1 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBoxDoAutocalRSBBR0 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ButtonTxSweepCal = New System.Windows.Forms.Button()
        Me.TextBoxTxSweepCalDACList = New System.Windows.Forms.TextBox()
        Me.LabelDacs = New System.Windows.Forms.Label()
        Me.TextBoxTxSweepCalDurationList = New System.Windows.Forms.TextBox()
        Me.LabelLengthList = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBoxTxRSBDCSweepBetaList = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBoxTxRSBDCSweepAlphaList = New System.Windows.Forms.TextBox()
        Me.ButtonTxRSBDCSweep = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBoxTxRSBDCSweepQDCList = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBoxTxRSBDCSweepIDCList = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBoxTxRSBDCSweepSegmentLengthList = New System.Windows.Forms.TextBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBoxTxCSSweepSegmentLengthList = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBoxTxCSSweepQDCList = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBoxTxCSSweepIDCList = New System.Windows.Forms.TextBox()
        Me.ButtonTxCSSweep = New System.Windows.Forms.Button()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.TextBoxTx4xFMODSweepTriggerLevel = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBoxTx4xFMODSweepStepDuration = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.ButtonTx4xFMODSweep = New System.Windows.Forms.Button()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.TextBoxGSMDetectorCalTolerance = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBoxGSMDetectorCalTargetDetector = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ButtonGSMDetectorCal = New System.Windows.Forms.Button()
        Me.ComboBoxGSMDetectorCalWriteNVFlag = New System.Windows.Forms.ComboBox()
        Me.TextBoxGSMDetectorCalGainSetting = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBoxGSMDetectorCalFinalDetector = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.GroupBoxLoadRfNv.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxLoadRfNv
        '
        Me.GroupBoxLoadRfNv.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxLoadRfNv.Controls.Add(Me.TextBoxSetPathDelay)
        Me.GroupBoxLoadRfNv.Controls.Add(Me.Label2)
        Me.GroupBoxLoadRfNv.Controls.Add(Me.ButtonSetPathDelay)
        Me.GroupBoxLoadRfNv.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxLoadRfNv.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxLoadRfNv.Location = New System.Drawing.Point(2, 26)
        Me.GroupBoxLoadRfNv.Name = "GroupBoxLoadRfNv"
        Me.GroupBoxLoadRfNv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxLoadRfNv.Size = New System.Drawing.Size(147, 69)
        Me.GroupBoxLoadRfNv.TabIndex = 165
        Me.GroupBoxLoadRfNv.TabStop = False
        Me.GroupBoxLoadRfNv.Text = "Set Path Delay"
        '
        'TextBoxSetPathDelay
        '
        Me.TextBoxSetPathDelay.AcceptsReturn = True
        Me.TextBoxSetPathDelay.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxSetPathDelay.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxSetPathDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSetPathDelay.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxSetPathDelay.Location = New System.Drawing.Point(90, 17)
        Me.TextBoxSetPathDelay.MaxLength = 0
        Me.TextBoxSetPathDelay.Name = "TextBoxSetPathDelay"
        Me.TextBoxSetPathDelay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxSetPathDelay.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxSetPathDelay.TabIndex = 48
        Me.TextBoxSetPathDelay.Text = "0"
        Me.TextBoxSetPathDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(4, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(95, 17)
        Me.Label2.TabIndex = 49
        Me.Label2.Text = "Delay (1/416 us):"
        '
        'ButtonSetPathDelay
        '
        Me.ButtonSetPathDelay.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSetPathDelay.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSetPathDelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSetPathDelay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSetPathDelay.Location = New System.Drawing.Point(35, 41)
        Me.ButtonSetPathDelay.Name = "ButtonSetPathDelay"
        Me.ButtonSetPathDelay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonSetPathDelay.Size = New System.Drawing.Size(64, 19)
        Me.ButtonSetPathDelay.TabIndex = 19
        Me.ButtonSetPathDelay.Text = "Execute"
        Me.ButtonSetPathDelay.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.TabIndex = 166
        Me.Label1.Text = "Polar Commands"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.ButtonEnableRefCalDisable)
        Me.GroupBox1.Controls.Add(Me.ButtonEnableRefCalEnable)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(2, 101)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(84, 64)
        Me.GroupBox1.TabIndex = 176
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Polar Ref Cal"
        '
        'ButtonEnableRefCalDisable
        '
        Me.ButtonEnableRefCalDisable.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonEnableRefCalDisable.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonEnableRefCalDisable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEnableRefCalDisable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonEnableRefCalDisable.Location = New System.Drawing.Point(10, 35)
        Me.ButtonEnableRefCalDisable.Name = "ButtonEnableRefCalDisable"
        Me.ButtonEnableRefCalDisable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonEnableRefCalDisable.Size = New System.Drawing.Size(64, 19)
        Me.ButtonEnableRefCalDisable.TabIndex = 20
        Me.ButtonEnableRefCalDisable.Text = "Disable"
        Me.ButtonEnableRefCalDisable.UseVisualStyleBackColor = False
        '
        'ButtonEnableRefCalEnable
        '
        Me.ButtonEnableRefCalEnable.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonEnableRefCalEnable.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonEnableRefCalEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEnableRefCalEnable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonEnableRefCalEnable.Location = New System.Drawing.Point(10, 17)
        Me.ButtonEnableRefCalEnable.Name = "ButtonEnableRefCalEnable"
        Me.ButtonEnableRefCalEnable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonEnableRefCalEnable.Size = New System.Drawing.Size(64, 19)
        Me.ButtonEnableRefCalEnable.TabIndex = 19
        Me.ButtonEnableRefCalEnable.Text = "Enable"
        Me.ButtonEnableRefCalEnable.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Controls.Add(Me.TextBoxSetTwoToneFreqOffset)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.ButtonSetTwoToneFreqOffset)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(155, 26)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(147, 69)
        Me.GroupBox2.TabIndex = 177
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Set Two Tone Freq Offset"
        '
        'TextBoxSetTwoToneFreqOffset
        '
        Me.TextBoxSetTwoToneFreqOffset.AcceptsReturn = True
        Me.TextBoxSetTwoToneFreqOffset.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxSetTwoToneFreqOffset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxSetTwoToneFreqOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSetTwoToneFreqOffset.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxSetTwoToneFreqOffset.Location = New System.Drawing.Point(74, 17)
        Me.TextBoxSetTwoToneFreqOffset.MaxLength = 0
        Me.TextBoxSetTwoToneFreqOffset.Name = "TextBoxSetTwoToneFreqOffset"
        Me.TextBoxSetTwoToneFreqOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxSetTwoToneFreqOffset.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxSetTwoToneFreqOffset.TabIndex = 48
        Me.TextBoxSetTwoToneFreqOffset.Text = "0"
        Me.TextBoxSetTwoToneFreqOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(4, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(95, 17)
        Me.Label3.TabIndex = 49
        Me.Label3.Text = "Offset (kHz):"
        '
        'ButtonSetTwoToneFreqOffset
        '
        Me.ButtonSetTwoToneFreqOffset.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSetTwoToneFreqOffset.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSetTwoToneFreqOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSetTwoToneFreqOffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSetTwoToneFreqOffset.Location = New System.Drawing.Point(35, 41)
        Me.ButtonSetTwoToneFreqOffset.Name = "ButtonSetTwoToneFreqOffset"
        Me.ButtonSetTwoToneFreqOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonSetTwoToneFreqOffset.Size = New System.Drawing.Size(64, 19)
        Me.ButtonSetTwoToneFreqOffset.TabIndex = 19
        Me.ButtonSetTwoToneFreqOffset.Text = "Execute"
        Me.ButtonSetTwoToneFreqOffset.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.TextBoxDoCalpathRSBB)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.TextBoxDoCalpathRSBA)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.ComboBoxDoCalpathRSBSubcommand)
        Me.GroupBox3.Controls.Add(Me.TextBoxDoCalpathRSBDoneRSB)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.ButtonDoCalpathRSB)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(2, 171)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(147, 147)
        Me.GroupBox3.TabIndex = 178
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Do Calpath RSB"
        '
        'TextBoxDoCalpathRSBB
        '
        Me.TextBoxDoCalpathRSBB.AcceptsReturn = True
        Me.TextBoxDoCalpathRSBB.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDoCalpathRSBB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDoCalpathRSBB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDoCalpathRSBB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDoCalpathRSBB.Location = New System.Drawing.Point(82, 94)
        Me.TextBoxDoCalpathRSBB.MaxLength = 0
        Me.TextBoxDoCalpathRSBB.Name = "TextBoxDoCalpathRSBB"
        Me.TextBoxDoCalpathRSBB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDoCalpathRSBB.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxDoCalpathRSBB.TabIndex = 53
        Me.TextBoxDoCalpathRSBB.Text = "0"
        Me.TextBoxDoCalpathRSBB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(12, 98)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(95, 17)
        Me.Label6.TabIndex = 54
        Me.Label6.Text = "RSB B:"
        '
        'TextBoxDoCalpathRSBA
        '
        Me.TextBoxDoCalpathRSBA.AcceptsReturn = True
        Me.TextBoxDoCalpathRSBA.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDoCalpathRSBA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDoCalpathRSBA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDoCalpathRSBA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDoCalpathRSBA.Location = New System.Drawing.Point(82, 70)
        Me.TextBoxDoCalpathRSBA.MaxLength = 0
        Me.TextBoxDoCalpathRSBA.Name = "TextBoxDoCalpathRSBA"
        Me.TextBoxDoCalpathRSBA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDoCalpathRSBA.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxDoCalpathRSBA.TabIndex = 51
        Me.TextBoxDoCalpathRSBA.Text = "0"
        Me.TextBoxDoCalpathRSBA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(12, 74)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(95, 17)
        Me.Label5.TabIndex = 52
        Me.Label5.Text = "RSB A:"
        '
        'ComboBoxDoCalpathRSBSubcommand
        '
        Me.ComboBoxDoCalpathRSBSubcommand.FormattingEnabled = True
        Me.ComboBoxDoCalpathRSBSubcommand.Items.AddRange(New Object() {"00 - DC Cal Range 0", "01 - DC Cal Range 1", "04 - Measure RSB"})
        Me.ComboBoxDoCalpathRSBSubcommand.Location = New System.Drawing.Point(6, 17)
        Me.ComboBoxDoCalpathRSBSubcommand.Name = "ComboBoxDoCalpathRSBSubcommand"
        Me.ComboBoxDoCalpathRSBSubcommand.Size = New System.Drawing.Size(135, 21)
        Me.ComboBoxDoCalpathRSBSubcommand.TabIndex = 50
        Me.ComboBoxDoCalpathRSBSubcommand.Text = "Select Subcommand"
        '
        'TextBoxDoCalpathRSBDoneRSB
        '
        Me.TextBoxDoCalpathRSBDoneRSB.AcceptsReturn = True
        Me.TextBoxDoCalpathRSBDoneRSB.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDoCalpathRSBDoneRSB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDoCalpathRSBDoneRSB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDoCalpathRSBDoneRSB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDoCalpathRSBDoneRSB.Location = New System.Drawing.Point(82, 46)
        Me.TextBoxDoCalpathRSBDoneRSB.MaxLength = 0
        Me.TextBoxDoCalpathRSBDoneRSB.Name = "TextBoxDoCalpathRSBDoneRSB"
        Me.TextBoxDoCalpathRSBDoneRSB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDoCalpathRSBDoneRSB.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxDoCalpathRSBDoneRSB.TabIndex = 48
        Me.TextBoxDoCalpathRSBDoneRSB.Text = "0"
        Me.TextBoxDoCalpathRSBDoneRSB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(12, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(95, 17)
        Me.Label4.TabIndex = 49
        Me.Label4.Text = "Done RSB:"
        '
        'ButtonDoCalpathRSB
        '
        Me.ButtonDoCalpathRSB.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonDoCalpathRSB.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonDoCalpathRSB.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDoCalpathRSB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonDoCalpathRSB.Location = New System.Drawing.Point(43, 120)
        Me.ButtonDoCalpathRSB.Name = "ButtonDoCalpathRSB"
        Me.ButtonDoCalpathRSB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonDoCalpathRSB.Size = New System.Drawing.Size(64, 19)
        Me.ButtonDoCalpathRSB.TabIndex = 19
        Me.ButtonDoCalpathRSB.Text = "Execute"
        Me.ButtonDoCalpathRSB.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox4.Controls.Add(Me.TextBoxSetOPLLBandwidth)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.ButtonSetOPLLBandwidth)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(2, 331)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox4.Size = New System.Drawing.Size(147, 69)
        Me.GroupBox4.TabIndex = 179
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Set OPLL Bandwidth"
        '
        'TextBoxSetOPLLBandwidth
        '
        Me.TextBoxSetOPLLBandwidth.AcceptsReturn = True
        Me.TextBoxSetOPLLBandwidth.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxSetOPLLBandwidth.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxSetOPLLBandwidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSetOPLLBandwidth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxSetOPLLBandwidth.Location = New System.Drawing.Point(90, 17)
        Me.TextBoxSetOPLLBandwidth.MaxLength = 0
        Me.TextBoxSetOPLLBandwidth.Name = "TextBoxSetOPLLBandwidth"
        Me.TextBoxSetOPLLBandwidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxSetOPLLBandwidth.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxSetOPLLBandwidth.TabIndex = 48
        Me.TextBoxSetOPLLBandwidth.Text = "0"
        Me.TextBoxSetOPLLBandwidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(4, 21)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(95, 17)
        Me.Label7.TabIndex = 49
        Me.Label7.Text = "Bandwidth:"
        '
        'ButtonSetOPLLBandwidth
        '
        Me.ButtonSetOPLLBandwidth.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSetOPLLBandwidth.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSetOPLLBandwidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSetOPLLBandwidth.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSetOPLLBandwidth.Location = New System.Drawing.Point(35, 41)
        Me.ButtonSetOPLLBandwidth.Name = "ButtonSetOPLLBandwidth"
        Me.ButtonSetOPLLBandwidth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonSetOPLLBandwidth.Size = New System.Drawing.Size(64, 19)
        Me.ButtonSetOPLLBandwidth.TabIndex = 19
        Me.ButtonSetOPLLBandwidth.Text = "Execute"
        Me.ButtonSetOPLLBandwidth.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox5.Controls.Add(Me.TextBoxBasebandBandwidthCal)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.ButtonBasebandBandwidthCal)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(2, 406)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox5.Size = New System.Drawing.Size(147, 69)
        Me.GroupBox5.TabIndex = 180
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Baseband Bandwidth Cal"
        '
        'TextBoxBasebandBandwidthCal
        '
        Me.TextBoxBasebandBandwidthCal.AcceptsReturn = True
        Me.TextBoxBasebandBandwidthCal.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxBasebandBandwidthCal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxBasebandBandwidthCal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBasebandBandwidthCal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxBasebandBandwidthCal.Location = New System.Drawing.Point(90, 17)
        Me.TextBoxBasebandBandwidthCal.MaxLength = 0
        Me.TextBoxBasebandBandwidthCal.Name = "TextBoxBasebandBandwidthCal"
        Me.TextBoxBasebandBandwidthCal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxBasebandBandwidthCal.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxBasebandBandwidthCal.TabIndex = 48
        Me.TextBoxBasebandBandwidthCal.Text = "0"
        Me.TextBoxBasebandBandwidthCal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(4, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(95, 17)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "Bandwidth:"
        '
        'ButtonBasebandBandwidthCal
        '
        Me.ButtonBasebandBandwidthCal.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonBasebandBandwidthCal.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonBasebandBandwidthCal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBasebandBandwidthCal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonBasebandBandwidthCal.Location = New System.Drawing.Point(35, 41)
        Me.ButtonBasebandBandwidthCal.Name = "ButtonBasebandBandwidthCal"
        Me.ButtonBasebandBandwidthCal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonBasebandBandwidthCal.Size = New System.Drawing.Size(64, 19)
        Me.ButtonBasebandBandwidthCal.TabIndex = 19
        Me.ButtonBasebandBandwidthCal.Text = "Execute"
        Me.ButtonBasebandBandwidthCal.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox6.Controls.Add(Me.TextBoxDoAutocalRSBBR1)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.TextBoxDoAutocalRSBBR0)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.TextBoxDoAutocalRSBAR1)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.TextBoxDoAutocalRSBAR0)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.ComboBoxDoAutocalWriteNV)
        Me.GroupBox6.Controls.Add(Me.TextBoxDoAutoCalMinPwr)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.TextBoxDoAutocalMaxPwr)
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Controls.Add(Me.TextBoxDoAutocalPADAC)
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox6.Controls.Add(Me.TextBoxDoAutocalPowerIn)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.ButtonDoAutocal)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox6.Location = New System.Drawing.Point(155, 101)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox6.Size = New System.Drawing.Size(147, 270)
        Me.GroupBox6.TabIndex = 181
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Do Autocal"
        '
        'TextBoxDoAutocalMaxPwr
        '
        Me.TextBoxDoAutocalMaxPwr.AcceptsReturn = True
        Me.TextBoxDoAutocalMaxPwr.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDoAutocalMaxPwr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDoAutocalMaxPwr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDoAutocalMaxPwr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDoAutocalMaxPwr.Location = New System.Drawing.Point(80, 66)
        Me.TextBoxDoAutocalMaxPwr.MaxLength = 0
        Me.TextBoxDoAutocalMaxPwr.Name = "TextBoxDoAutocalMaxPwr"
        Me.TextBoxDoAutocalMaxPwr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDoAutocalMaxPwr.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxDoAutocalMaxPwr.TabIndex = 53
        Me.TextBoxDoAutocalMaxPwr.Text = "0"
        Me.TextBoxDoAutocalMaxPwr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(10, 63)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(95, 26)
        Me.Label9.TabIndex = 54
        Me.Label9.Text = "Max Pwr in (dBm/100):"
        '
        'TextBoxDoAutocalPADAC
        '
        Me.TextBoxDoAutocalPADAC.AcceptsReturn = True
        Me.TextBoxDoAutocalPADAC.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDoAutocalPADAC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDoAutocalPADAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDoAutocalPADAC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDoAutocalPADAC.Location = New System.Drawing.Point(80, 42)
        Me.TextBoxDoAutocalPADAC.MaxLength = 0
        Me.TextBoxDoAutocalPADAC.Name = "TextBoxDoAutocalPADAC"
        Me.TextBoxDoAutocalPADAC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDoAutocalPADAC.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxDoAutocalPADAC.TabIndex = 51
        Me.TextBoxDoAutocalPADAC.Text = "0"
        Me.TextBoxDoAutocalPADAC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(10, 46)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(95, 17)
        Me.Label10.TabIndex = 52
        Me.Label10.Text = "PA DAC:"
        '
        'TextBoxDoAutocalPowerIn
        '
        Me.TextBoxDoAutocalPowerIn.AcceptsReturn = True
        Me.TextBoxDoAutocalPowerIn.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDoAutocalPowerIn.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDoAutocalPowerIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDoAutocalPowerIn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDoAutocalPowerIn.Location = New System.Drawing.Point(80, 18)
        Me.TextBoxDoAutocalPowerIn.MaxLength = 0
        Me.TextBoxDoAutocalPowerIn.Name = "TextBoxDoAutocalPowerIn"
        Me.TextBoxDoAutocalPowerIn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDoAutocalPowerIn.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxDoAutocalPowerIn.TabIndex = 48
        Me.TextBoxDoAutocalPowerIn.Text = "0"
        Me.TextBoxDoAutocalPowerIn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(6, 14)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(95, 40)
        Me.Label11.TabIndex = 49
        Me.Label11.Text = "Power in (dBm/100):"
        '
        'ButtonDoAutocal
        '
        Me.ButtonDoAutocal.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonDoAutocal.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonDoAutocal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDoAutocal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonDoAutocal.Location = New System.Drawing.Point(44, 243)
        Me.ButtonDoAutocal.Name = "ButtonDoAutocal"
        Me.ButtonDoAutocal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonDoAutocal.Size = New System.Drawing.Size(64, 19)
        Me.ButtonDoAutocal.TabIndex = 19
        Me.ButtonDoAutocal.Text = "Execute"
        Me.ButtonDoAutocal.UseVisualStyleBackColor = False
        '
        'TextBoxDoAutoCalMinPwr
        '
        Me.TextBoxDoAutoCalMinPwr.AcceptsReturn = True
        Me.TextBoxDoAutoCalMinPwr.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDoAutoCalMinPwr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDoAutoCalMinPwr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDoAutoCalMinPwr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDoAutoCalMinPwr.Location = New System.Drawing.Point(80, 92)
        Me.TextBoxDoAutoCalMinPwr.MaxLength = 0
        Me.TextBoxDoAutoCalMinPwr.Name = "TextBoxDoAutoCalMinPwr"
        Me.TextBoxDoAutoCalMinPwr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDoAutoCalMinPwr.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxDoAutoCalMinPwr.TabIndex = 55
        Me.TextBoxDoAutoCalMinPwr.Text = "0"
        Me.TextBoxDoAutoCalMinPwr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(10, 89)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(95, 26)
        Me.Label12.TabIndex = 56
        Me.Label12.Text = "Min Pwr in (dBm/100):"
        '
        'ComboBoxDoAutocalWriteNV
        '
        Me.ComboBoxDoAutocalWriteNV.FormattingEnabled = True
        Me.ComboBoxDoAutocalWriteNV.Items.AddRange(New Object() {"00 - Do not write", "01 - Write for Freq F1", "02 - Write for Freq F2", "03 - Write for Freq F3"})
        Me.ComboBoxDoAutocalWriteNV.Location = New System.Drawing.Point(6, 118)
        Me.ComboBoxDoAutocalWriteNV.Name = "ComboBoxDoAutocalWriteNV"
        Me.ComboBoxDoAutocalWriteNV.Size = New System.Drawing.Size(135, 21)
        Me.ComboBoxDoAutocalWriteNV.TabIndex = 57
        Me.ComboBoxDoAutocalWriteNV.Text = "Select Write NV Flag"
        '
        'TextBoxDoAutocalRSBAR1
        '
        Me.TextBoxDoAutocalRSBAR1.AcceptsReturn = True
        Me.TextBoxDoAutocalRSBAR1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDoAutocalRSBAR1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDoAutocalRSBAR1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDoAutocalRSBAR1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDoAutocalRSBAR1.Location = New System.Drawing.Point(83, 169)
        Me.TextBoxDoAutocalRSBAR1.MaxLength = 0
        Me.TextBoxDoAutocalRSBAR1.Name = "TextBoxDoAutocalRSBAR1"
        Me.TextBoxDoAutocalRSBAR1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDoAutocalRSBAR1.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxDoAutocalRSBAR1.TabIndex = 60
        Me.TextBoxDoAutocalRSBAR1.Text = "0"
        Me.TextBoxDoAutocalRSBAR1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(13, 173)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(95, 17)
        Me.Label13.TabIndex = 61
        Me.Label13.Text = "RSB A R1:"
        '
        'TextBoxDoAutocalRSBAR0
        '
        Me.TextBoxDoAutocalRSBAR0.AcceptsReturn = True
        Me.TextBoxDoAutocalRSBAR0.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDoAutocalRSBAR0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDoAutocalRSBAR0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDoAutocalRSBAR0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDoAutocalRSBAR0.Location = New System.Drawing.Point(83, 145)
        Me.TextBoxDoAutocalRSBAR0.MaxLength = 0
        Me.TextBoxDoAutocalRSBAR0.Name = "TextBoxDoAutocalRSBAR0"
        Me.TextBoxDoAutocalRSBAR0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDoAutocalRSBAR0.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxDoAutocalRSBAR0.TabIndex = 58
        Me.TextBoxDoAutocalRSBAR0.Text = "0"
        Me.TextBoxDoAutocalRSBAR0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(13, 149)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(95, 17)
        Me.Label14.TabIndex = 59
        Me.Label14.Text = "RSB A R0:"
        '
        'TextBoxDoAutocalRSBBR1
        '
        Me.TextBoxDoAutocalRSBBR1.AcceptsReturn = True
        Me.TextBoxDoAutocalRSBBR1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDoAutocalRSBBR1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDoAutocalRSBBR1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDoAutocalRSBBR1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDoAutocalRSBBR1.Location = New System.Drawing.Point(83, 217)
        Me.TextBoxDoAutocalRSBBR1.MaxLength = 0
        Me.TextBoxDoAutocalRSBBR1.Name = "TextBoxDoAutocalRSBBR1"
        Me.TextBoxDoAutocalRSBBR1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDoAutocalRSBBR1.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxDoAutocalRSBBR1.TabIndex = 64
        Me.TextBoxDoAutocalRSBBR1.Text = "10000"
        Me.TextBoxDoAutocalRSBBR1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(13, 221)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(95, 17)
        Me.Label15.TabIndex = 65
        Me.Label15.Text = "RSB B R1:"
        '
        'TextBoxDoAutocalRSBBR0
        '
        Me.TextBoxDoAutocalRSBBR0.AcceptsReturn = True
        Me.TextBoxDoAutocalRSBBR0.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDoAutocalRSBBR0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDoAutocalRSBBR0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDoAutocalRSBBR0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDoAutocalRSBBR0.Location = New System.Drawing.Point(83, 193)
        Me.TextBoxDoAutocalRSBBR0.MaxLength = 0
        Me.TextBoxDoAutocalRSBBR0.Name = "TextBoxDoAutocalRSBBR0"
        Me.TextBoxDoAutocalRSBBR0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDoAutocalRSBBR0.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxDoAutocalRSBBR0.TabIndex = 62
        Me.TextBoxDoAutocalRSBBR0.Text = "10000"
        Me.TextBoxDoAutocalRSBBR0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(13, 197)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(95, 17)
        Me.Label16.TabIndex = 63
        Me.Label16.Text = "RSB B R0:"
        '
        'ButtonTxSweepCal
        '
        Me.ButtonTxSweepCal.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTxSweepCal.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTxSweepCal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTxSweepCal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTxSweepCal.Location = New System.Drawing.Point(8, 20)
        Me.ButtonTxSweepCal.Name = "ButtonTxSweepCal"
        Me.ButtonTxSweepCal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTxSweepCal.Size = New System.Drawing.Size(64, 19)
        Me.ButtonTxSweepCal.TabIndex = 19
        Me.ButtonTxSweepCal.Text = "Execute"
        Me.ButtonTxSweepCal.UseVisualStyleBackColor = False
        '
        'TextBoxTxSweepCalDACList
        '
        Me.TextBoxTxSweepCalDACList.Location = New System.Drawing.Point(8, 63)
        Me.TextBoxTxSweepCalDACList.Name = "TextBoxTxSweepCalDACList"
        Me.TextBoxTxSweepCalDACList.Size = New System.Drawing.Size(262, 18)
        Me.TextBoxTxSweepCalDACList.TabIndex = 137
        '
        'LabelDacs
        '
        Me.LabelDacs.AutoSize = True
        Me.LabelDacs.Location = New System.Drawing.Point(5, 47)
        Me.LabelDacs.Name = "LabelDacs"
        Me.LabelDacs.Size = New System.Drawing.Size(134, 13)
        Me.LabelDacs.TabIndex = 138
        Me.LabelDacs.Text = "DAC List (comma delimited)"
        '
        'TextBoxTxSweepCalDurationList
        '
        Me.TextBoxTxSweepCalDurationList.Location = New System.Drawing.Point(8, 101)
        Me.TextBoxTxSweepCalDurationList.Name = "TextBoxTxSweepCalDurationList"
        Me.TextBoxTxSweepCalDurationList.Size = New System.Drawing.Size(262, 18)
        Me.TextBoxTxSweepCalDurationList.TabIndex = 139
        '
        'LabelLengthList
        '
        Me.LabelLengthList.AutoSize = True
        Me.LabelLengthList.Location = New System.Drawing.Point(5, 85)
        Me.LabelLengthList.Name = "LabelLengthList"
        Me.LabelLengthList.Size = New System.Drawing.Size(152, 13)
        Me.LabelLengthList.TabIndex = 140
        Me.LabelLengthList.Text = "Duration List (comma delimited)"
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox7.Controls.Add(Me.LabelLengthList)
        Me.GroupBox7.Controls.Add(Me.TextBoxTxSweepCalDurationList)
        Me.GroupBox7.Controls.Add(Me.LabelDacs)
        Me.GroupBox7.Controls.Add(Me.TextBoxTxSweepCalDACList)
        Me.GroupBox7.Controls.Add(Me.ButtonTxSweepCal)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox7.Location = New System.Drawing.Point(308, 25)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox7.Size = New System.Drawing.Size(277, 130)
        Me.GroupBox7.TabIndex = 182
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "GSM Polar Tx Sweep Cal"
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox8.Controls.Add(Me.Label21)
        Me.GroupBox8.Controls.Add(Me.TextBoxTxRSBDCSweepSegmentLengthList)
        Me.GroupBox8.Controls.Add(Me.Label19)
        Me.GroupBox8.Controls.Add(Me.TextBoxTxRSBDCSweepQDCList)
        Me.GroupBox8.Controls.Add(Me.Label20)
        Me.GroupBox8.Controls.Add(Me.TextBoxTxRSBDCSweepIDCList)
        Me.GroupBox8.Controls.Add(Me.Label17)
        Me.GroupBox8.Controls.Add(Me.TextBoxTxRSBDCSweepBetaList)
        Me.GroupBox8.Controls.Add(Me.Label18)
        Me.GroupBox8.Controls.Add(Me.TextBoxTxRSBDCSweepAlphaList)
        Me.GroupBox8.Controls.Add(Me.ButtonTxRSBDCSweep)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox8.Location = New System.Drawing.Point(308, 156)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox8.Size = New System.Drawing.Size(277, 235)
        Me.GroupBox8.TabIndex = 183
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Tx RSB DC Sweep"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(5, 85)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(134, 13)
        Me.Label17.TabIndex = 140
        Me.Label17.Text = "Beta List (comma delimited)"
        '
        'TextBoxTxRSBDCSweepBetaList
        '
        Me.TextBoxTxRSBDCSweepBetaList.Location = New System.Drawing.Point(8, 101)
        Me.TextBoxTxRSBDCSweepBetaList.Name = "TextBoxTxRSBDCSweepBetaList"
        Me.TextBoxTxRSBDCSweepBetaList.Size = New System.Drawing.Size(262, 18)
        Me.TextBoxTxRSBDCSweepBetaList.TabIndex = 139
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(5, 47)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(139, 13)
        Me.Label18.TabIndex = 138
        Me.Label18.Text = "Alpha List (comma delimited)"
        '
        'TextBoxTxRSBDCSweepAlphaList
        '
        Me.TextBoxTxRSBDCSweepAlphaList.Location = New System.Drawing.Point(8, 63)
        Me.TextBoxTxRSBDCSweepAlphaList.Name = "TextBoxTxRSBDCSweepAlphaList"
        Me.TextBoxTxRSBDCSweepAlphaList.Size = New System.Drawing.Size(262, 18)
        Me.TextBoxTxRSBDCSweepAlphaList.TabIndex = 137
        '
        'ButtonTxRSBDCSweep
        '
        Me.ButtonTxRSBDCSweep.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTxRSBDCSweep.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTxRSBDCSweep.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTxRSBDCSweep.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTxRSBDCSweep.Location = New System.Drawing.Point(8, 20)
        Me.ButtonTxRSBDCSweep.Name = "ButtonTxRSBDCSweep"
        Me.ButtonTxRSBDCSweep.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTxRSBDCSweep.Size = New System.Drawing.Size(64, 19)
        Me.ButtonTxRSBDCSweep.TabIndex = 19
        Me.ButtonTxRSBDCSweep.Text = "Execute"
        Me.ButtonTxRSBDCSweep.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(5, 159)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(138, 13)
        Me.Label19.TabIndex = 144
        Me.Label19.Text = "Q DC List (comma delimited)"
        '
        'TextBoxTxRSBDCSweepQDCList
        '
        Me.TextBoxTxRSBDCSweepQDCList.Location = New System.Drawing.Point(8, 175)
        Me.TextBoxTxRSBDCSweepQDCList.Name = "TextBoxTxRSBDCSweepQDCList"
        Me.TextBoxTxRSBDCSweepQDCList.Size = New System.Drawing.Size(262, 18)
        Me.TextBoxTxRSBDCSweepQDCList.TabIndex = 143
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(5, 121)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(133, 13)
        Me.Label20.TabIndex = 142
        Me.Label20.Text = "I DC List (comma delimited)"
        '
        'TextBoxTxRSBDCSweepIDCList
        '
        Me.TextBoxTxRSBDCSweepIDCList.Location = New System.Drawing.Point(8, 137)
        Me.TextBoxTxRSBDCSweepIDCList.Name = "TextBoxTxRSBDCSweepIDCList"
        Me.TextBoxTxRSBDCSweepIDCList.Size = New System.Drawing.Size(262, 18)
        Me.TextBoxTxRSBDCSweepIDCList.TabIndex = 141
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(5, 192)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(190, 13)
        Me.Label21.TabIndex = 146
        Me.Label21.Text = "Segment Length List (comma delimited)"
        '
        'TextBoxTxRSBDCSweepSegmentLengthList
        '
        Me.TextBoxTxRSBDCSweepSegmentLengthList.Location = New System.Drawing.Point(8, 208)
        Me.TextBoxTxRSBDCSweepSegmentLengthList.Name = "TextBoxTxRSBDCSweepSegmentLengthList"
        Me.TextBoxTxRSBDCSweepSegmentLengthList.Size = New System.Drawing.Size(262, 18)
        Me.TextBoxTxRSBDCSweepSegmentLengthList.TabIndex = 145
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox9.Controls.Add(Me.Label22)
        Me.GroupBox9.Controls.Add(Me.TextBoxTxCSSweepSegmentLengthList)
        Me.GroupBox9.Controls.Add(Me.Label23)
        Me.GroupBox9.Controls.Add(Me.TextBoxTxCSSweepQDCList)
        Me.GroupBox9.Controls.Add(Me.Label24)
        Me.GroupBox9.Controls.Add(Me.TextBoxTxCSSweepIDCList)
        Me.GroupBox9.Controls.Add(Me.ButtonTxCSSweep)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox9.Location = New System.Drawing.Point(591, 25)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox9.Size = New System.Drawing.Size(277, 162)
        Me.GroupBox9.TabIndex = 184
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Tx CS Sweep"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(5, 115)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(190, 13)
        Me.Label22.TabIndex = 146
        Me.Label22.Text = "Segment Length List (comma delimited)"
        '
        'TextBoxTxCSSweepSegmentLengthList
        '
        Me.TextBoxTxCSSweepSegmentLengthList.Location = New System.Drawing.Point(8, 131)
        Me.TextBoxTxCSSweepSegmentLengthList.Name = "TextBoxTxCSSweepSegmentLengthList"
        Me.TextBoxTxCSSweepSegmentLengthList.Size = New System.Drawing.Size(262, 18)
        Me.TextBoxTxCSSweepSegmentLengthList.TabIndex = 145
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(5, 82)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(138, 13)
        Me.Label23.TabIndex = 144
        Me.Label23.Text = "Q DC List (comma delimited)"
        '
        'TextBoxTxCSSweepQDCList
        '
        Me.TextBoxTxCSSweepQDCList.Location = New System.Drawing.Point(8, 98)
        Me.TextBoxTxCSSweepQDCList.Name = "TextBoxTxCSSweepQDCList"
        Me.TextBoxTxCSSweepQDCList.Size = New System.Drawing.Size(262, 18)
        Me.TextBoxTxCSSweepQDCList.TabIndex = 143
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(5, 44)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(133, 13)
        Me.Label24.TabIndex = 142
        Me.Label24.Text = "I DC List (comma delimited)"
        '
        'TextBoxTxCSSweepIDCList
        '
        Me.TextBoxTxCSSweepIDCList.Location = New System.Drawing.Point(8, 60)
        Me.TextBoxTxCSSweepIDCList.Name = "TextBoxTxCSSweepIDCList"
        Me.TextBoxTxCSSweepIDCList.Size = New System.Drawing.Size(262, 18)
        Me.TextBoxTxCSSweepIDCList.TabIndex = 141
        '
        'ButtonTxCSSweep
        '
        Me.ButtonTxCSSweep.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTxCSSweep.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTxCSSweep.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTxCSSweep.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTxCSSweep.Location = New System.Drawing.Point(8, 20)
        Me.ButtonTxCSSweep.Name = "ButtonTxCSSweep"
        Me.ButtonTxCSSweep.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTxCSSweep.Size = New System.Drawing.Size(64, 19)
        Me.ButtonTxCSSweep.TabIndex = 19
        Me.ButtonTxCSSweep.Text = "Execute"
        Me.ButtonTxCSSweep.UseVisualStyleBackColor = False
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox10.Controls.Add(Me.TextBoxTx4xFMODSweepTriggerLevel)
        Me.GroupBox10.Controls.Add(Me.Label26)
        Me.GroupBox10.Controls.Add(Me.TextBoxTx4xFMODSweepStepDuration)
        Me.GroupBox10.Controls.Add(Me.Label27)
        Me.GroupBox10.Controls.Add(Me.ButtonTx4xFMODSweep)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox10.Location = New System.Drawing.Point(155, 378)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox10.Size = New System.Drawing.Size(147, 97)
        Me.GroupBox10.TabIndex = 185
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Tx 4x FMOD Sweep"
        '
        'TextBoxTx4xFMODSweepTriggerLevel
        '
        Me.TextBoxTx4xFMODSweepTriggerLevel.AcceptsReturn = True
        Me.TextBoxTx4xFMODSweepTriggerLevel.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTx4xFMODSweepTriggerLevel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTx4xFMODSweepTriggerLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTx4xFMODSweepTriggerLevel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTx4xFMODSweepTriggerLevel.Location = New System.Drawing.Point(82, 41)
        Me.TextBoxTx4xFMODSweepTriggerLevel.MaxLength = 0
        Me.TextBoxTx4xFMODSweepTriggerLevel.Name = "TextBoxTx4xFMODSweepTriggerLevel"
        Me.TextBoxTx4xFMODSweepTriggerLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTx4xFMODSweepTriggerLevel.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxTx4xFMODSweepTriggerLevel.TabIndex = 51
        Me.TextBoxTx4xFMODSweepTriggerLevel.Text = "0"
        Me.TextBoxTx4xFMODSweepTriggerLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(12, 45)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(95, 17)
        Me.Label26.TabIndex = 52
        Me.Label26.Text = "Trigger Level:"
        '
        'TextBoxTx4xFMODSweepStepDuration
        '
        Me.TextBoxTx4xFMODSweepStepDuration.AcceptsReturn = True
        Me.TextBoxTx4xFMODSweepStepDuration.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTx4xFMODSweepStepDuration.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTx4xFMODSweepStepDuration.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTx4xFMODSweepStepDuration.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTx4xFMODSweepStepDuration.Location = New System.Drawing.Point(82, 17)
        Me.TextBoxTx4xFMODSweepStepDuration.MaxLength = 0
        Me.TextBoxTx4xFMODSweepStepDuration.Name = "TextBoxTx4xFMODSweepStepDuration"
        Me.TextBoxTx4xFMODSweepStepDuration.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTx4xFMODSweepStepDuration.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxTx4xFMODSweepStepDuration.TabIndex = 48
        Me.TextBoxTx4xFMODSweepStepDuration.Text = "0"
        Me.TextBoxTx4xFMODSweepStepDuration.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(8, 21)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(95, 17)
        Me.Label27.TabIndex = 49
        Me.Label27.Text = "Step Duration:"
        '
        'ButtonTx4xFMODSweep
        '
        Me.ButtonTx4xFMODSweep.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTx4xFMODSweep.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTx4xFMODSweep.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTx4xFMODSweep.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTx4xFMODSweep.Location = New System.Drawing.Point(46, 70)
        Me.ButtonTx4xFMODSweep.Name = "ButtonTx4xFMODSweep"
        Me.ButtonTx4xFMODSweep.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTx4xFMODSweep.Size = New System.Drawing.Size(64, 19)
        Me.ButtonTx4xFMODSweep.TabIndex = 19
        Me.ButtonTx4xFMODSweep.Text = "Execute"
        Me.ButtonTx4xFMODSweep.UseVisualStyleBackColor = False
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox11.Controls.Add(Me.TextBoxGSMDetectorCalFinalDetector)
        Me.GroupBox11.Controls.Add(Me.Label30)
        Me.GroupBox11.Controls.Add(Me.TextBoxGSMDetectorCalGainSetting)
        Me.GroupBox11.Controls.Add(Me.Label29)
        Me.GroupBox11.Controls.Add(Me.ComboBoxGSMDetectorCalWriteNVFlag)
        Me.GroupBox11.Controls.Add(Me.TextBoxGSMDetectorCalTolerance)
        Me.GroupBox11.Controls.Add(Me.Label25)
        Me.GroupBox11.Controls.Add(Me.TextBoxGSMDetectorCalTargetDetector)
        Me.GroupBox11.Controls.Add(Me.Label28)
        Me.GroupBox11.Controls.Add(Me.ButtonGSMDetectorCal)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox11.Location = New System.Drawing.Point(591, 190)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox11.Size = New System.Drawing.Size(147, 171)
        Me.GroupBox11.TabIndex = 186
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "GSM Detector Cal"
        '
        'TextBoxGSMDetectorCalTolerance
        '
        Me.TextBoxGSMDetectorCalTolerance.AcceptsReturn = True
        Me.TextBoxGSMDetectorCalTolerance.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxGSMDetectorCalTolerance.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGSMDetectorCalTolerance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGSMDetectorCalTolerance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxGSMDetectorCalTolerance.Location = New System.Drawing.Point(89, 41)
        Me.TextBoxGSMDetectorCalTolerance.MaxLength = 0
        Me.TextBoxGSMDetectorCalTolerance.Name = "TextBoxGSMDetectorCalTolerance"
        Me.TextBoxGSMDetectorCalTolerance.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxGSMDetectorCalTolerance.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxGSMDetectorCalTolerance.TabIndex = 51
        Me.TextBoxGSMDetectorCalTolerance.Text = "0"
        Me.TextBoxGSMDetectorCalTolerance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(12, 45)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(95, 17)
        Me.Label25.TabIndex = 52
        Me.Label25.Text = "Tolerance:"
        '
        'TextBoxGSMDetectorCalTargetDetector
        '
        Me.TextBoxGSMDetectorCalTargetDetector.AcceptsReturn = True
        Me.TextBoxGSMDetectorCalTargetDetector.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxGSMDetectorCalTargetDetector.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGSMDetectorCalTargetDetector.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGSMDetectorCalTargetDetector.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxGSMDetectorCalTargetDetector.Location = New System.Drawing.Point(89, 17)
        Me.TextBoxGSMDetectorCalTargetDetector.MaxLength = 0
        Me.TextBoxGSMDetectorCalTargetDetector.Name = "TextBoxGSMDetectorCalTargetDetector"
        Me.TextBoxGSMDetectorCalTargetDetector.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxGSMDetectorCalTargetDetector.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxGSMDetectorCalTargetDetector.TabIndex = 48
        Me.TextBoxGSMDetectorCalTargetDetector.Text = "0"
        Me.TextBoxGSMDetectorCalTargetDetector.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(8, 21)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(95, 17)
        Me.Label28.TabIndex = 49
        Me.Label28.Text = "Target Detector:"
        '
        'ButtonGSMDetectorCal
        '
        Me.ButtonGSMDetectorCal.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGSMDetectorCal.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonGSMDetectorCal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGSMDetectorCal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonGSMDetectorCal.Location = New System.Drawing.Point(43, 94)
        Me.ButtonGSMDetectorCal.Name = "ButtonGSMDetectorCal"
        Me.ButtonGSMDetectorCal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonGSMDetectorCal.Size = New System.Drawing.Size(64, 19)
        Me.ButtonGSMDetectorCal.TabIndex = 19
        Me.ButtonGSMDetectorCal.Text = "Execute"
        Me.ButtonGSMDetectorCal.UseVisualStyleBackColor = False
        '
        'ComboBoxGSMDetectorCalWriteNVFlag
        '
        Me.ComboBoxGSMDetectorCalWriteNVFlag.FormattingEnabled = True
        Me.ComboBoxGSMDetectorCalWriteNVFlag.Items.AddRange(New Object() {"00 - Do not write", "01 - Write "})
        Me.ComboBoxGSMDetectorCalWriteNVFlag.Location = New System.Drawing.Point(6, 67)
        Me.ComboBoxGSMDetectorCalWriteNVFlag.Name = "ComboBoxGSMDetectorCalWriteNVFlag"
        Me.ComboBoxGSMDetectorCalWriteNVFlag.Size = New System.Drawing.Size(135, 21)
        Me.ComboBoxGSMDetectorCalWriteNVFlag.TabIndex = 58
        Me.ComboBoxGSMDetectorCalWriteNVFlag.Text = "Select Write NV Flag"
        '
        'TextBoxGSMDetectorCalGainSetting
        '
        Me.TextBoxGSMDetectorCalGainSetting.AcceptsReturn = True
        Me.TextBoxGSMDetectorCalGainSetting.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxGSMDetectorCalGainSetting.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGSMDetectorCalGainSetting.Enabled = False
        Me.TextBoxGSMDetectorCalGainSetting.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGSMDetectorCalGainSetting.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxGSMDetectorCalGainSetting.Location = New System.Drawing.Point(87, 118)
        Me.TextBoxGSMDetectorCalGainSetting.MaxLength = 0
        Me.TextBoxGSMDetectorCalGainSetting.Name = "TextBoxGSMDetectorCalGainSetting"
        Me.TextBoxGSMDetectorCalGainSetting.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxGSMDetectorCalGainSetting.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxGSMDetectorCalGainSetting.TabIndex = 59
        Me.TextBoxGSMDetectorCalGainSetting.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(10, 122)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(95, 17)
        Me.Label29.TabIndex = 60
        Me.Label29.Text = "Gain Setting:"
        '
        'TextBoxGSMDetectorCalFinalDetector
        '
        Me.TextBoxGSMDetectorCalFinalDetector.AcceptsReturn = True
        Me.TextBoxGSMDetectorCalFinalDetector.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxGSMDetectorCalFinalDetector.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGSMDetectorCalFinalDetector.Enabled = False
        Me.TextBoxGSMDetectorCalFinalDetector.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGSMDetectorCalFinalDetector.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxGSMDetectorCalFinalDetector.Location = New System.Drawing.Point(87, 144)
        Me.TextBoxGSMDetectorCalFinalDetector.MaxLength = 0
        Me.TextBoxGSMDetectorCalFinalDetector.Name = "TextBoxGSMDetectorCalFinalDetector"
        Me.TextBoxGSMDetectorCalFinalDetector.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxGSMDetectorCalFinalDetector.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxGSMDetectorCalFinalDetector.TabIndex = 61
        Me.TextBoxGSMDetectorCalFinalDetector.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(10, 148)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(95, 17)
        Me.Label30.TabIndex = 62
        Me.Label30.Text = "Final Detector:"
        '
        'FormCDMA1X_FTM14
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(889, 476)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBoxLoadRfNv)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormCDMA1X_FTM14"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "FormCDMA1X_FTM14"
        Me.GroupBoxLoadRfNv.ResumeLayout(False)
        Me.GroupBoxLoadRfNv.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
