Partial Class FormCDMA1X_FTM15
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

    Public WithEvents GroupBoxSet_NS_Mode As System.Windows.Forms.GroupBox
    Public WithEvents ButtonSet_NS_Mode As System.Windows.Forms.Button
    Friend WithEvents LabelResults As System.Windows.Forms.Label
    Friend WithEvents RichTextBoxResults As System.Windows.Forms.RichTextBox
    Public WithEvents GroupBoxReset_MLC_PLP_Stats As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents TextBoxAcquireFloSystemWaitTime As System.Windows.Forms.TextBox
    Public WithEvents ButtonAcquireFloSystem As System.Windows.Forms.Button
    Public WithEvents GroupBoxActivate_Flow As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents TextBoxActivate_FlowWaitTime As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxActivate_FlowBindingType As System.Windows.Forms.ComboBox
    Friend WithEvents LabelFlowID As System.Windows.Forms.Label
    Public WithEvents TextBoxFlowControlFlowID As System.Windows.Forms.TextBox
    Public WithEvents ButtonActivate_Flow As System.Windows.Forms.Button
    Public WithEvents ButtonDeactivateFlow As System.Windows.Forms.Button
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents TextBoxGetStreamInfoFlowID As System.Windows.Forms.TextBox
    Public WithEvents ButtonGetStreamInfo As System.Windows.Forms.Button
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxReset_MLC_PLP_StatsSystem As System.Windows.Forms.ComboBox
    Friend WithEvents LabelReset_MLC_PLP_StatsMLC_ID As System.Windows.Forms.Label
    Public WithEvents TextBoxReset_MLC_PLP_StatsMLC_ID As System.Windows.Forms.TextBox
    Public WithEvents ButtonReset_MLC_PLP_Stats As System.Windows.Forms.Button
    Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonReset_All_PLP_Stats As System.Windows.Forms.Button
    Public WithEvents ButtonDeactivateAllFlows As System.Windows.Forms.Button
    Public WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonGet_OIS_State As System.Windows.Forms.Button
    Public WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxSetFlowSleepSleepSetting As System.Windows.Forms.ComboBox
    Public WithEvents ButtonSetFlowSleep As System.Windows.Forms.Button
    Public WithEvents GroupBoxGet_RSSI_Value As System.Windows.Forms.GroupBox
    Public WithEvents ButtonGet_RSSI_Value As System.Windows.Forms.Button
    Public WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents TextBoxTuneFreqFreq As System.Windows.Forms.TextBox
    Public WithEvents ButtonTuneFreq As System.Windows.Forms.Button
    Public WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Public WithEvents ButtonGet_AIS_Channel As System.Windows.Forms.Button
    Public WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxInitializeRFBandwidth As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxInitializeRFRFMode As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents TextBoxInitializeRFFreq As System.Windows.Forms.TextBox
    Public WithEvents ButtonInitializeRF As System.Windows.Forms.Button
    Public WithEvents GroupBoxGet_Active_Flow_List As System.Windows.Forms.GroupBox
    Public WithEvents ButtonGet_Active_Flow_List As System.Windows.Forms.Button
    Public WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxGet_Control_Channel_RecordsSystem As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents TextBoxGet_Control_Channel_Records_StartingRecord As System.Windows.Forms.TextBox
    Public WithEvents ButtonGet_Control_Channel_Records As System.Windows.Forms.Button
    Public WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxGet_MLC_Dyn_ParamsSystem As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents TextBoxGet_MLC_Dyn_ParamsMLCID As System.Windows.Forms.TextBox
    Public WithEvents ButtonGet_MLC_Dyn_Params As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBoxSet_NS_Mode = New System.Windows.Forms.GroupBox
        Me.ButtonSet_NS_Mode = New System.Windows.Forms.Button
        Me.LabelResults = New System.Windows.Forms.Label
        Me.RichTextBoxResults = New System.Windows.Forms.RichTextBox
        Me.GroupBoxReset_MLC_PLP_Stats = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxAcquireFloSystemWaitTime = New System.Windows.Forms.TextBox
        Me.ButtonAcquireFloSystem = New System.Windows.Forms.Button
        Me.GroupBoxActivate_Flow = New System.Windows.Forms.GroupBox
        Me.ButtonDeactivateAllFlows = New System.Windows.Forms.Button
        Me.ButtonDeactivateFlow = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxActivate_FlowWaitTime = New System.Windows.Forms.TextBox
        Me.ComboBoxActivate_FlowBindingType = New System.Windows.Forms.ComboBox
        Me.LabelFlowID = New System.Windows.Forms.Label
        Me.TextBoxFlowControlFlowID = New System.Windows.Forms.TextBox
        Me.ButtonActivate_Flow = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBoxGetStreamInfoFlowID = New System.Windows.Forms.TextBox
        Me.ButtonGetStreamInfo = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ComboBoxReset_MLC_PLP_StatsSystem = New System.Windows.Forms.ComboBox
        Me.LabelReset_MLC_PLP_StatsMLC_ID = New System.Windows.Forms.Label
        Me.TextBoxReset_MLC_PLP_StatsMLC_ID = New System.Windows.Forms.TextBox
        Me.ButtonReset_MLC_PLP_Stats = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ButtonReset_All_PLP_Stats = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.ButtonGet_OIS_State = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.ComboBoxSetFlowSleepSleepSetting = New System.Windows.Forms.ComboBox
        Me.ButtonSetFlowSleep = New System.Windows.Forms.Button
        Me.GroupBoxGet_RSSI_Value = New System.Windows.Forms.GroupBox
        Me.ButtonGet_RSSI_Value = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBoxTuneFreqFreq = New System.Windows.Forms.TextBox
        Me.ButtonTuneFreq = New System.Windows.Forms.Button
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.ButtonGet_AIS_Channel = New System.Windows.Forms.Button
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.ComboBoxInitializeRFBandwidth = New System.Windows.Forms.ComboBox
        Me.ComboBoxInitializeRFRFMode = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBoxInitializeRFFreq = New System.Windows.Forms.TextBox
        Me.ButtonInitializeRF = New System.Windows.Forms.Button
        Me.GroupBoxGet_Active_Flow_List = New System.Windows.Forms.GroupBox
        Me.ButtonGet_Active_Flow_List = New System.Windows.Forms.Button
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.ComboBoxGet_Control_Channel_RecordsSystem = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBoxGet_Control_Channel_Records_StartingRecord = New System.Windows.Forms.TextBox
        Me.ButtonGet_Control_Channel_Records = New System.Windows.Forms.Button
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.ComboBoxGet_MLC_Dyn_ParamsSystem = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBoxGet_MLC_Dyn_ParamsMLCID = New System.Windows.Forms.TextBox
        Me.ButtonGet_MLC_Dyn_Params = New System.Windows.Forms.Button
        Me.GroupBoxSet_NS_Mode.SuspendLayout()
        Me.GroupBoxReset_MLC_PLP_Stats.SuspendLayout()
        Me.GroupBoxActivate_Flow.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBoxGet_RSSI_Value.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBoxGet_Active_Flow_List.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(161, 13)
        Me.Label1.TabIndex = 166
        Me.Label1.Text = "Media FLO FTM Commands"
        '
        'GroupBoxSet_NS_Mode
        '
        Me.GroupBoxSet_NS_Mode.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxSet_NS_Mode.Controls.Add(Me.ButtonSet_NS_Mode)
        Me.GroupBoxSet_NS_Mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSet_NS_Mode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxSet_NS_Mode.Location = New System.Drawing.Point(3, 26)
        Me.GroupBoxSet_NS_Mode.Name = "GroupBoxSet_NS_Mode"
        Me.GroupBoxSet_NS_Mode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxSet_NS_Mode.Size = New System.Drawing.Size(92, 56)
        Me.GroupBoxSet_NS_Mode.TabIndex = 167
        Me.GroupBoxSet_NS_Mode.TabStop = False
        Me.GroupBoxSet_NS_Mode.Text = "Set_NS_Mode"
        '
        'ButtonSet_NS_Mode
        '
        Me.ButtonSet_NS_Mode.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSet_NS_Mode.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSet_NS_Mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSet_NS_Mode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSet_NS_Mode.Location = New System.Drawing.Point(18, 21)
        Me.ButtonSet_NS_Mode.Name = "ButtonSet_NS_Mode"
        Me.ButtonSet_NS_Mode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonSet_NS_Mode.Size = New System.Drawing.Size(56, 21)
        Me.ButtonSet_NS_Mode.TabIndex = 39
        Me.ButtonSet_NS_Mode.Text = "Set"
        Me.ButtonSet_NS_Mode.UseVisualStyleBackColor = False
        '
        'LabelResults
        '
        Me.LabelResults.Location = New System.Drawing.Point(3, 202)
        Me.LabelResults.Name = "LabelResults"
        Me.LabelResults.Size = New System.Drawing.Size(100, 16)
        Me.LabelResults.TabIndex = 169
        Me.LabelResults.Text = "Results Details:"
        '
        'RichTextBoxResults
        '
        Me.RichTextBoxResults.Location = New System.Drawing.Point(3, 218)
        Me.RichTextBoxResults.Name = "RichTextBoxResults"
        Me.RichTextBoxResults.Size = New System.Drawing.Size(328, 256)
        Me.RichTextBoxResults.TabIndex = 168
        Me.RichTextBoxResults.Text = ""
        '
        'GroupBoxReset_MLC_PLP_Stats
        '
        Me.GroupBoxReset_MLC_PLP_Stats.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxReset_MLC_PLP_Stats.Controls.Add(Me.Label2)
        Me.GroupBoxReset_MLC_PLP_Stats.Controls.Add(Me.TextBoxAcquireFloSystemWaitTime)
        Me.GroupBoxReset_MLC_PLP_Stats.Controls.Add(Me.ButtonAcquireFloSystem)
        Me.GroupBoxReset_MLC_PLP_Stats.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxReset_MLC_PLP_Stats.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxReset_MLC_PLP_Stats.Location = New System.Drawing.Point(3, 88)
        Me.GroupBoxReset_MLC_PLP_Stats.Name = "GroupBoxReset_MLC_PLP_Stats"
        Me.GroupBoxReset_MLC_PLP_Stats.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxReset_MLC_PLP_Stats.Size = New System.Drawing.Size(112, 72)
        Me.GroupBoxReset_MLC_PLP_Stats.TabIndex = 170
        Me.GroupBoxReset_MLC_PLP_Stats.TabStop = False
        Me.GroupBoxReset_MLC_PLP_Stats.Text = "Acquire Flo System"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(7, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 30)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "Wait Time (ms):"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxAcquireFloSystemWaitTime
        '
        Me.TextBoxAcquireFloSystemWaitTime.AcceptsReturn = True
        Me.TextBoxAcquireFloSystemWaitTime.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxAcquireFloSystemWaitTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxAcquireFloSystemWaitTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAcquireFloSystemWaitTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxAcquireFloSystemWaitTime.Location = New System.Drawing.Point(66, 16)
        Me.TextBoxAcquireFloSystemWaitTime.MaxLength = 0
        Me.TextBoxAcquireFloSystemWaitTime.Name = "TextBoxAcquireFloSystemWaitTime"
        Me.TextBoxAcquireFloSystemWaitTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxAcquireFloSystemWaitTime.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxAcquireFloSystemWaitTime.TabIndex = 40
        Me.TextBoxAcquireFloSystemWaitTime.Text = "0"
        Me.TextBoxAcquireFloSystemWaitTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonAcquireFloSystem
        '
        Me.ButtonAcquireFloSystem.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonAcquireFloSystem.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAcquireFloSystem.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAcquireFloSystem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonAcquireFloSystem.Location = New System.Drawing.Point(26, 47)
        Me.ButtonAcquireFloSystem.Name = "ButtonAcquireFloSystem"
        Me.ButtonAcquireFloSystem.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonAcquireFloSystem.Size = New System.Drawing.Size(56, 21)
        Me.ButtonAcquireFloSystem.TabIndex = 39
        Me.ButtonAcquireFloSystem.Text = "Execute"
        Me.ButtonAcquireFloSystem.UseVisualStyleBackColor = False
        '
        'GroupBoxActivate_Flow
        '
        Me.GroupBoxActivate_Flow.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxActivate_Flow.Controls.Add(Me.ButtonDeactivateAllFlows)
        Me.GroupBoxActivate_Flow.Controls.Add(Me.ButtonDeactivateFlow)
        Me.GroupBoxActivate_Flow.Controls.Add(Me.Label3)
        Me.GroupBoxActivate_Flow.Controls.Add(Me.TextBoxActivate_FlowWaitTime)
        Me.GroupBoxActivate_Flow.Controls.Add(Me.ComboBoxActivate_FlowBindingType)
        Me.GroupBoxActivate_Flow.Controls.Add(Me.LabelFlowID)
        Me.GroupBoxActivate_Flow.Controls.Add(Me.TextBoxFlowControlFlowID)
        Me.GroupBoxActivate_Flow.Controls.Add(Me.ButtonActivate_Flow)
        Me.GroupBoxActivate_Flow.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxActivate_Flow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxActivate_Flow.Location = New System.Drawing.Point(121, 26)
        Me.GroupBoxActivate_Flow.Name = "GroupBoxActivate_Flow"
        Me.GroupBoxActivate_Flow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxActivate_Flow.Size = New System.Drawing.Size(128, 150)
        Me.GroupBoxActivate_Flow.TabIndex = 171
        Me.GroupBoxActivate_Flow.TabStop = False
        Me.GroupBoxActivate_Flow.Text = "Flow Control"
        '
        'ButtonDeactivateAllFlows
        '
        Me.ButtonDeactivateAllFlows.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonDeactivateAllFlows.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonDeactivateAllFlows.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDeactivateAllFlows.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonDeactivateAllFlows.Location = New System.Drawing.Point(4, 119)
        Me.ButtonDeactivateAllFlows.Name = "ButtonDeactivateAllFlows"
        Me.ButtonDeactivateAllFlows.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonDeactivateAllFlows.Size = New System.Drawing.Size(116, 21)
        Me.ButtonDeactivateAllFlows.TabIndex = 46
        Me.ButtonDeactivateAllFlows.Text = "Deactivate All Flows"
        Me.ButtonDeactivateAllFlows.UseVisualStyleBackColor = False
        '
        'ButtonDeactivateFlow
        '
        Me.ButtonDeactivateFlow.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonDeactivateFlow.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonDeactivateFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDeactivateFlow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonDeactivateFlow.Location = New System.Drawing.Point(57, 92)
        Me.ButtonDeactivateFlow.Name = "ButtonDeactivateFlow"
        Me.ButtonDeactivateFlow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonDeactivateFlow.Size = New System.Drawing.Size(66, 21)
        Me.ButtonDeactivateFlow.TabIndex = 45
        Me.ButtonDeactivateFlow.Text = "Deactivate"
        Me.ButtonDeactivateFlow.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(5, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 30)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "Wait Time (ms):"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxActivate_FlowWaitTime
        '
        Me.TextBoxActivate_FlowWaitTime.AcceptsReturn = True
        Me.TextBoxActivate_FlowWaitTime.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxActivate_FlowWaitTime.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxActivate_FlowWaitTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxActivate_FlowWaitTime.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxActivate_FlowWaitTime.Location = New System.Drawing.Point(64, 15)
        Me.TextBoxActivate_FlowWaitTime.MaxLength = 0
        Me.TextBoxActivate_FlowWaitTime.Name = "TextBoxActivate_FlowWaitTime"
        Me.TextBoxActivate_FlowWaitTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxActivate_FlowWaitTime.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxActivate_FlowWaitTime.TabIndex = 43
        Me.TextBoxActivate_FlowWaitTime.Text = "0"
        Me.TextBoxActivate_FlowWaitTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBoxActivate_FlowBindingType
        '
        Me.ComboBoxActivate_FlowBindingType.Items.AddRange(New Object() {"00 - Overhead", "01 - Video Codec", "02 - Audio Codec", "03 - NRT Media", "04 - Datacast", "05 - Tap", "06 - Fixed Tap"})
        Me.ComboBoxActivate_FlowBindingType.Location = New System.Drawing.Point(8, 66)
        Me.ComboBoxActivate_FlowBindingType.Name = "ComboBoxActivate_FlowBindingType"
        Me.ComboBoxActivate_FlowBindingType.Size = New System.Drawing.Size(112, 21)
        Me.ComboBoxActivate_FlowBindingType.TabIndex = 42
        Me.ComboBoxActivate_FlowBindingType.Text = "Binding Type"
        '
        'LabelFlowID
        '
        Me.LabelFlowID.Location = New System.Drawing.Point(16, 42)
        Me.LabelFlowID.Name = "LabelFlowID"
        Me.LabelFlowID.Size = New System.Drawing.Size(48, 16)
        Me.LabelFlowID.TabIndex = 41
        Me.LabelFlowID.Text = "Flow ID:"
        '
        'TextBoxFlowControlFlowID
        '
        Me.TextBoxFlowControlFlowID.AcceptsReturn = True
        Me.TextBoxFlowControlFlowID.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxFlowControlFlowID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxFlowControlFlowID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxFlowControlFlowID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxFlowControlFlowID.Location = New System.Drawing.Point(64, 42)
        Me.TextBoxFlowControlFlowID.MaxLength = 0
        Me.TextBoxFlowControlFlowID.Name = "TextBoxFlowControlFlowID"
        Me.TextBoxFlowControlFlowID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxFlowControlFlowID.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxFlowControlFlowID.TabIndex = 40
        Me.TextBoxFlowControlFlowID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonActivate_Flow
        '
        Me.ButtonActivate_Flow.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonActivate_Flow.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonActivate_Flow.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonActivate_Flow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonActivate_Flow.Location = New System.Drawing.Point(4, 92)
        Me.ButtonActivate_Flow.Name = "ButtonActivate_Flow"
        Me.ButtonActivate_Flow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonActivate_Flow.Size = New System.Drawing.Size(54, 21)
        Me.ButtonActivate_Flow.TabIndex = 39
        Me.ButtonActivate_Flow.Text = "Activate"
        Me.ButtonActivate_Flow.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TextBoxGetStreamInfoFlowID)
        Me.GroupBox1.Controls.Add(Me.ButtonGetStreamInfo)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(255, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(128, 71)
        Me.GroupBox1.TabIndex = 172
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Get Stream Info"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(17, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 16)
        Me.Label5.TabIndex = 41
        Me.Label5.Text = "Flow ID:"
        '
        'TextBoxGetStreamInfoFlowID
        '
        Me.TextBoxGetStreamInfoFlowID.AcceptsReturn = True
        Me.TextBoxGetStreamInfoFlowID.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxGetStreamInfoFlowID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGetStreamInfoFlowID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGetStreamInfoFlowID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxGetStreamInfoFlowID.Location = New System.Drawing.Point(65, 17)
        Me.TextBoxGetStreamInfoFlowID.MaxLength = 0
        Me.TextBoxGetStreamInfoFlowID.Name = "TextBoxGetStreamInfoFlowID"
        Me.TextBoxGetStreamInfoFlowID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxGetStreamInfoFlowID.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxGetStreamInfoFlowID.TabIndex = 40
        Me.TextBoxGetStreamInfoFlowID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonGetStreamInfo
        '
        Me.ButtonGetStreamInfo.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGetStreamInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonGetStreamInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGetStreamInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonGetStreamInfo.Location = New System.Drawing.Point(37, 43)
        Me.ButtonGetStreamInfo.Name = "ButtonGetStreamInfo"
        Me.ButtonGetStreamInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonGetStreamInfo.Size = New System.Drawing.Size(54, 21)
        Me.ButtonGetStreamInfo.TabIndex = 39
        Me.ButtonGetStreamInfo.Text = "Execute"
        Me.ButtonGetStreamInfo.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Controls.Add(Me.ComboBoxReset_MLC_PLP_StatsSystem)
        Me.GroupBox2.Controls.Add(Me.LabelReset_MLC_PLP_StatsMLC_ID)
        Me.GroupBox2.Controls.Add(Me.TextBoxReset_MLC_PLP_StatsMLC_ID)
        Me.GroupBox2.Controls.Add(Me.ButtonReset_MLC_PLP_Stats)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(255, 88)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(135, 94)
        Me.GroupBox2.TabIndex = 173
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Reset_MLC_PLP_Stats"
        '
        'ComboBoxReset_MLC_PLP_StatsSystem
        '
        Me.ComboBoxReset_MLC_PLP_StatsSystem.Items.AddRange(New Object() {"00 - Wide", "01 - Local"})
        Me.ComboBoxReset_MLC_PLP_StatsSystem.Location = New System.Drawing.Point(8, 40)
        Me.ComboBoxReset_MLC_PLP_StatsSystem.Name = "ComboBoxReset_MLC_PLP_StatsSystem"
        Me.ComboBoxReset_MLC_PLP_StatsSystem.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxReset_MLC_PLP_StatsSystem.TabIndex = 42
        Me.ComboBoxReset_MLC_PLP_StatsSystem.Text = "SYSTEM"
        '
        'LabelReset_MLC_PLP_StatsMLC_ID
        '
        Me.LabelReset_MLC_PLP_StatsMLC_ID.Location = New System.Drawing.Point(16, 16)
        Me.LabelReset_MLC_PLP_StatsMLC_ID.Name = "LabelReset_MLC_PLP_StatsMLC_ID"
        Me.LabelReset_MLC_PLP_StatsMLC_ID.Size = New System.Drawing.Size(50, 16)
        Me.LabelReset_MLC_PLP_StatsMLC_ID.TabIndex = 41
        Me.LabelReset_MLC_PLP_StatsMLC_ID.Text = "MLC_ID:"
        '
        'TextBoxReset_MLC_PLP_StatsMLC_ID
        '
        Me.TextBoxReset_MLC_PLP_StatsMLC_ID.AcceptsReturn = True
        Me.TextBoxReset_MLC_PLP_StatsMLC_ID.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxReset_MLC_PLP_StatsMLC_ID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxReset_MLC_PLP_StatsMLC_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxReset_MLC_PLP_StatsMLC_ID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxReset_MLC_PLP_StatsMLC_ID.Location = New System.Drawing.Point(66, 16)
        Me.TextBoxReset_MLC_PLP_StatsMLC_ID.MaxLength = 0
        Me.TextBoxReset_MLC_PLP_StatsMLC_ID.Name = "TextBoxReset_MLC_PLP_StatsMLC_ID"
        Me.TextBoxReset_MLC_PLP_StatsMLC_ID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxReset_MLC_PLP_StatsMLC_ID.Size = New System.Drawing.Size(32, 20)
        Me.TextBoxReset_MLC_PLP_StatsMLC_ID.TabIndex = 40
        Me.TextBoxReset_MLC_PLP_StatsMLC_ID.Text = "0"
        Me.TextBoxReset_MLC_PLP_StatsMLC_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonReset_MLC_PLP_Stats
        '
        Me.ButtonReset_MLC_PLP_Stats.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonReset_MLC_PLP_Stats.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonReset_MLC_PLP_Stats.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonReset_MLC_PLP_Stats.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonReset_MLC_PLP_Stats.Location = New System.Drawing.Point(24, 67)
        Me.ButtonReset_MLC_PLP_Stats.Name = "ButtonReset_MLC_PLP_Stats"
        Me.ButtonReset_MLC_PLP_Stats.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonReset_MLC_PLP_Stats.Size = New System.Drawing.Size(56, 21)
        Me.ButtonReset_MLC_PLP_Stats.TabIndex = 39
        Me.ButtonReset_MLC_PLP_Stats.Text = "Execute"
        Me.ButtonReset_MLC_PLP_Stats.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.ButtonReset_All_PLP_Stats)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(389, 9)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox3.Size = New System.Drawing.Size(135, 52)
        Me.GroupBox3.TabIndex = 174
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Reset_All_PLP_Stats"
        '
        'ButtonReset_All_PLP_Stats
        '
        Me.ButtonReset_All_PLP_Stats.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonReset_All_PLP_Stats.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonReset_All_PLP_Stats.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonReset_All_PLP_Stats.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonReset_All_PLP_Stats.Location = New System.Drawing.Point(37, 20)
        Me.ButtonReset_All_PLP_Stats.Name = "ButtonReset_All_PLP_Stats"
        Me.ButtonReset_All_PLP_Stats.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonReset_All_PLP_Stats.Size = New System.Drawing.Size(56, 21)
        Me.ButtonReset_All_PLP_Stats.TabIndex = 39
        Me.ButtonReset_All_PLP_Stats.Text = "Execute"
        Me.ButtonReset_All_PLP_Stats.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox4.Controls.Add(Me.ButtonGet_OIS_State)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(365, 218)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox4.Size = New System.Drawing.Size(98, 52)
        Me.GroupBox4.TabIndex = 175
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Get_OIS_State"
        '
        'ButtonGet_OIS_State
        '
        Me.ButtonGet_OIS_State.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGet_OIS_State.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonGet_OIS_State.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGet_OIS_State.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonGet_OIS_State.Location = New System.Drawing.Point(20, 21)
        Me.ButtonGet_OIS_State.Name = "ButtonGet_OIS_State"
        Me.ButtonGet_OIS_State.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonGet_OIS_State.Size = New System.Drawing.Size(56, 21)
        Me.ButtonGet_OIS_State.TabIndex = 39
        Me.ButtonGet_OIS_State.Text = "Execute"
        Me.ButtonGet_OIS_State.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox5.Controls.Add(Me.ComboBoxSetFlowSleepSleepSetting)
        Me.GroupBox5.Controls.Add(Me.ButtonSetFlowSleep)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(530, 11)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox5.Size = New System.Drawing.Size(128, 71)
        Me.GroupBox5.TabIndex = 176
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Set Flow Sleep"
        '
        'ComboBoxSetFlowSleepSleepSetting
        '
        Me.ComboBoxSetFlowSleepSleepSetting.Items.AddRange(New Object() {"00 - Sleep / Snooze Off", "01 - Sleep On / Snooze Off", "02 - Sleep Off / Snooze On", "03 - Sleep On / Snooze On"})
        Me.ComboBoxSetFlowSleepSleepSetting.Location = New System.Drawing.Point(4, 16)
        Me.ComboBoxSetFlowSleepSleepSetting.Name = "ComboBoxSetFlowSleepSleepSetting"
        Me.ComboBoxSetFlowSleepSleepSetting.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxSetFlowSleepSleepSetting.TabIndex = 43
        Me.ComboBoxSetFlowSleepSleepSetting.Text = "Sleep Setting"
        '
        'ButtonSetFlowSleep
        '
        Me.ButtonSetFlowSleep.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSetFlowSleep.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSetFlowSleep.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSetFlowSleep.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSetFlowSleep.Location = New System.Drawing.Point(37, 43)
        Me.ButtonSetFlowSleep.Name = "ButtonSetFlowSleep"
        Me.ButtonSetFlowSleep.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonSetFlowSleep.Size = New System.Drawing.Size(54, 21)
        Me.ButtonSetFlowSleep.TabIndex = 39
        Me.ButtonSetFlowSleep.Text = "Execute"
        Me.ButtonSetFlowSleep.UseVisualStyleBackColor = False
        '
        'GroupBoxGet_RSSI_Value
        '
        Me.GroupBoxGet_RSSI_Value.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxGet_RSSI_Value.Controls.Add(Me.ButtonGet_RSSI_Value)
        Me.GroupBoxGet_RSSI_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxGet_RSSI_Value.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxGet_RSSI_Value.Location = New System.Drawing.Point(469, 218)
        Me.GroupBoxGet_RSSI_Value.Name = "GroupBoxGet_RSSI_Value"
        Me.GroupBoxGet_RSSI_Value.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxGet_RSSI_Value.Size = New System.Drawing.Size(113, 56)
        Me.GroupBoxGet_RSSI_Value.TabIndex = 177
        Me.GroupBoxGet_RSSI_Value.TabStop = False
        Me.GroupBoxGet_RSSI_Value.Text = "Get_RSSI_Value"
        '
        'ButtonGet_RSSI_Value
        '
        Me.ButtonGet_RSSI_Value.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGet_RSSI_Value.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonGet_RSSI_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGet_RSSI_Value.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonGet_RSSI_Value.Location = New System.Drawing.Point(24, 24)
        Me.ButtonGet_RSSI_Value.Name = "ButtonGet_RSSI_Value"
        Me.ButtonGet_RSSI_Value.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonGet_RSSI_Value.Size = New System.Drawing.Size(56, 21)
        Me.ButtonGet_RSSI_Value.TabIndex = 39
        Me.ButtonGet_RSSI_Value.Text = "Get"
        Me.ButtonGet_RSSI_Value.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox6.Controls.Add(Me.Label4)
        Me.GroupBox6.Controls.Add(Me.TextBoxTuneFreqFreq)
        Me.GroupBox6.Controls.Add(Me.ButtonTuneFreq)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox6.Location = New System.Drawing.Point(664, 11)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox6.Size = New System.Drawing.Size(128, 71)
        Me.GroupBox6.TabIndex = 178
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Tune Freq"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(6, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 16)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "Freq (kHz):"
        '
        'TextBoxTuneFreqFreq
        '
        Me.TextBoxTuneFreqFreq.AcceptsReturn = True
        Me.TextBoxTuneFreqFreq.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTuneFreqFreq.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTuneFreqFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTuneFreqFreq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTuneFreqFreq.Location = New System.Drawing.Point(65, 17)
        Me.TextBoxTuneFreqFreq.MaxLength = 0
        Me.TextBoxTuneFreqFreq.Name = "TextBoxTuneFreqFreq"
        Me.TextBoxTuneFreqFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTuneFreqFreq.Size = New System.Drawing.Size(57, 20)
        Me.TextBoxTuneFreqFreq.TabIndex = 40
        Me.TextBoxTuneFreqFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonTuneFreq
        '
        Me.ButtonTuneFreq.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTuneFreq.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTuneFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTuneFreq.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTuneFreq.Location = New System.Drawing.Point(37, 43)
        Me.ButtonTuneFreq.Name = "ButtonTuneFreq"
        Me.ButtonTuneFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTuneFreq.Size = New System.Drawing.Size(54, 21)
        Me.ButtonTuneFreq.TabIndex = 39
        Me.ButtonTuneFreq.Text = "Execute"
        Me.ButtonTuneFreq.UseVisualStyleBackColor = False
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox7.Controls.Add(Me.ButtonGet_AIS_Channel)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox7.Location = New System.Drawing.Point(365, 276)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox7.Size = New System.Drawing.Size(108, 52)
        Me.GroupBox7.TabIndex = 179
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Get_AIS_Channel"
        '
        'ButtonGet_AIS_Channel
        '
        Me.ButtonGet_AIS_Channel.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGet_AIS_Channel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonGet_AIS_Channel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGet_AIS_Channel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonGet_AIS_Channel.Location = New System.Drawing.Point(28, 21)
        Me.ButtonGet_AIS_Channel.Name = "ButtonGet_AIS_Channel"
        Me.ButtonGet_AIS_Channel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonGet_AIS_Channel.Size = New System.Drawing.Size(56, 21)
        Me.ButtonGet_AIS_Channel.TabIndex = 39
        Me.ButtonGet_AIS_Channel.Text = "Execute"
        Me.ButtonGet_AIS_Channel.UseVisualStyleBackColor = False
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox8.Controls.Add(Me.ComboBoxInitializeRFBandwidth)
        Me.GroupBox8.Controls.Add(Me.ComboBoxInitializeRFRFMode)
        Me.GroupBox8.Controls.Add(Me.Label6)
        Me.GroupBox8.Controls.Add(Me.TextBoxInitializeRFFreq)
        Me.GroupBox8.Controls.Add(Me.ButtonInitializeRF)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox8.Location = New System.Drawing.Point(664, 92)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox8.Size = New System.Drawing.Size(128, 117)
        Me.GroupBox8.TabIndex = 180
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Initialize RF"
        '
        'ComboBoxInitializeRFBandwidth
        '
        Me.ComboBoxInitializeRFBandwidth.Items.AddRange(New Object() {"05 - FTM_MFLO_5_MHZ", "06 - FTM_MFLO_6_MHZ", "07 - FTM_MFLO_7_MHZ", "08 - FTM_MFLO_8_MHZ"})
        Me.ComboBoxInitializeRFBandwidth.Location = New System.Drawing.Point(6, 63)
        Me.ComboBoxInitializeRFBandwidth.Name = "ComboBoxInitializeRFBandwidth"
        Me.ComboBoxInitializeRFBandwidth.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxInitializeRFBandwidth.TabIndex = 45
        Me.ComboBoxInitializeRFBandwidth.Text = "Bandwidth"
        '
        'ComboBoxInitializeRFRFMode
        '
        Me.ComboBoxInitializeRFRFMode.Items.AddRange(New Object() {"00 - FTM_MFLO_US", "02 - FTM_MFLO_UHF", "03 - FTM_MFLO_L_BAND"})
        Me.ComboBoxInitializeRFRFMode.Location = New System.Drawing.Point(6, 16)
        Me.ComboBoxInitializeRFRFMode.Name = "ComboBoxInitializeRFRFMode"
        Me.ComboBoxInitializeRFRFMode.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxInitializeRFRFMode.TabIndex = 44
        Me.ComboBoxInitializeRFRFMode.Text = "RF Mode"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(6, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 16)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "Freq (kHz):"
        '
        'TextBoxInitializeRFFreq
        '
        Me.TextBoxInitializeRFFreq.AcceptsReturn = True
        Me.TextBoxInitializeRFFreq.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxInitializeRFFreq.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxInitializeRFFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxInitializeRFFreq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxInitializeRFFreq.Location = New System.Drawing.Point(65, 40)
        Me.TextBoxInitializeRFFreq.MaxLength = 0
        Me.TextBoxInitializeRFFreq.Name = "TextBoxInitializeRFFreq"
        Me.TextBoxInitializeRFFreq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxInitializeRFFreq.Size = New System.Drawing.Size(57, 20)
        Me.TextBoxInitializeRFFreq.TabIndex = 40
        Me.TextBoxInitializeRFFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonInitializeRF
        '
        Me.ButtonInitializeRF.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonInitializeRF.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonInitializeRF.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInitializeRF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonInitializeRF.Location = New System.Drawing.Point(37, 90)
        Me.ButtonInitializeRF.Name = "ButtonInitializeRF"
        Me.ButtonInitializeRF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonInitializeRF.Size = New System.Drawing.Size(54, 21)
        Me.ButtonInitializeRF.TabIndex = 39
        Me.ButtonInitializeRF.Text = "Execute"
        Me.ButtonInitializeRF.UseVisualStyleBackColor = False
        '
        'GroupBoxGet_Active_Flow_List
        '
        Me.GroupBoxGet_Active_Flow_List.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxGet_Active_Flow_List.Controls.Add(Me.ButtonGet_Active_Flow_List)
        Me.GroupBoxGet_Active_Flow_List.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxGet_Active_Flow_List.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxGet_Active_Flow_List.Location = New System.Drawing.Point(479, 280)
        Me.GroupBoxGet_Active_Flow_List.Name = "GroupBoxGet_Active_Flow_List"
        Me.GroupBoxGet_Active_Flow_List.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxGet_Active_Flow_List.Size = New System.Drawing.Size(125, 48)
        Me.GroupBoxGet_Active_Flow_List.TabIndex = 181
        Me.GroupBoxGet_Active_Flow_List.TabStop = False
        Me.GroupBoxGet_Active_Flow_List.Text = "Get_Active_Flow_IDs"
        '
        'ButtonGet_Active_Flow_List
        '
        Me.ButtonGet_Active_Flow_List.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGet_Active_Flow_List.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonGet_Active_Flow_List.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGet_Active_Flow_List.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonGet_Active_Flow_List.Location = New System.Drawing.Point(32, 20)
        Me.ButtonGet_Active_Flow_List.Name = "ButtonGet_Active_Flow_List"
        Me.ButtonGet_Active_Flow_List.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonGet_Active_Flow_List.Size = New System.Drawing.Size(56, 21)
        Me.ButtonGet_Active_Flow_List.TabIndex = 39
        Me.ButtonGet_Active_Flow_List.Text = "Get"
        Me.ButtonGet_Active_Flow_List.UseVisualStyleBackColor = False
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox9.Controls.Add(Me.ComboBoxGet_Control_Channel_RecordsSystem)
        Me.GroupBox9.Controls.Add(Me.Label7)
        Me.GroupBox9.Controls.Add(Me.TextBoxGet_Control_Channel_Records_StartingRecord)
        Me.GroupBox9.Controls.Add(Me.ButtonGet_Control_Channel_Records)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox9.Location = New System.Drawing.Point(610, 224)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox9.Size = New System.Drawing.Size(176, 104)
        Me.GroupBox9.TabIndex = 182
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Get_Control_Channel_Records"
        '
        'ComboBoxGet_Control_Channel_RecordsSystem
        '
        Me.ComboBoxGet_Control_Channel_RecordsSystem.Items.AddRange(New Object() {"00 - Wide", "01 - Local"})
        Me.ComboBoxGet_Control_Channel_RecordsSystem.Location = New System.Drawing.Point(15, 19)
        Me.ComboBoxGet_Control_Channel_RecordsSystem.Name = "ComboBoxGet_Control_Channel_RecordsSystem"
        Me.ComboBoxGet_Control_Channel_RecordsSystem.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxGet_Control_Channel_RecordsSystem.TabIndex = 42
        Me.ComboBoxGet_Control_Channel_RecordsSystem.Text = "SYSTEM"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(6, 46)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 32)
        Me.Label7.TabIndex = 41
        Me.Label7.Text = "Starting Record Num:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxGet_Control_Channel_Records_StartingRecord
        '
        Me.TextBoxGet_Control_Channel_Records_StartingRecord.AcceptsReturn = True
        Me.TextBoxGet_Control_Channel_Records_StartingRecord.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxGet_Control_Channel_Records_StartingRecord.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGet_Control_Channel_Records_StartingRecord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGet_Control_Channel_Records_StartingRecord.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxGet_Control_Channel_Records_StartingRecord.Location = New System.Drawing.Point(103, 46)
        Me.TextBoxGet_Control_Channel_Records_StartingRecord.MaxLength = 0
        Me.TextBoxGet_Control_Channel_Records_StartingRecord.Name = "TextBoxGet_Control_Channel_Records_StartingRecord"
        Me.TextBoxGet_Control_Channel_Records_StartingRecord.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxGet_Control_Channel_Records_StartingRecord.Size = New System.Drawing.Size(32, 20)
        Me.TextBoxGet_Control_Channel_Records_StartingRecord.TabIndex = 40
        Me.TextBoxGet_Control_Channel_Records_StartingRecord.Text = "0"
        Me.TextBoxGet_Control_Channel_Records_StartingRecord.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonGet_Control_Channel_Records
        '
        Me.ButtonGet_Control_Channel_Records.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGet_Control_Channel_Records.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonGet_Control_Channel_Records.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGet_Control_Channel_Records.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonGet_Control_Channel_Records.Location = New System.Drawing.Point(109, 72)
        Me.ButtonGet_Control_Channel_Records.Name = "ButtonGet_Control_Channel_Records"
        Me.ButtonGet_Control_Channel_Records.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonGet_Control_Channel_Records.Size = New System.Drawing.Size(56, 21)
        Me.ButtonGet_Control_Channel_Records.TabIndex = 39
        Me.ButtonGet_Control_Channel_Records.Text = "Execute"
        Me.ButtonGet_Control_Channel_Records.UseVisualStyleBackColor = False
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox10.Controls.Add(Me.ComboBoxGet_MLC_Dyn_ParamsSystem)
        Me.GroupBox10.Controls.Add(Me.Label8)
        Me.GroupBox10.Controls.Add(Me.TextBoxGet_MLC_Dyn_ParamsMLCID)
        Me.GroupBox10.Controls.Add(Me.ButtonGet_MLC_Dyn_Params)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox10.Location = New System.Drawing.Point(365, 334)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox10.Size = New System.Drawing.Size(135, 94)
        Me.GroupBox10.TabIndex = 183
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Get_MLC_Dyn_Params"
        '
        'ComboBoxGet_MLC_Dyn_ParamsSystem
        '
        Me.ComboBoxGet_MLC_Dyn_ParamsSystem.Items.AddRange(New Object() {"00 - Wide", "01 - Local"})
        Me.ComboBoxGet_MLC_Dyn_ParamsSystem.Location = New System.Drawing.Point(8, 40)
        Me.ComboBoxGet_MLC_Dyn_ParamsSystem.Name = "ComboBoxGet_MLC_Dyn_ParamsSystem"
        Me.ComboBoxGet_MLC_Dyn_ParamsSystem.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxGet_MLC_Dyn_ParamsSystem.TabIndex = 42
        Me.ComboBoxGet_MLC_Dyn_ParamsSystem.Text = "SYSTEM"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(16, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 16)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "MLC_ID:"
        '
        'TextBoxGet_MLC_Dyn_ParamsMLCID
        '
        Me.TextBoxGet_MLC_Dyn_ParamsMLCID.AcceptsReturn = True
        Me.TextBoxGet_MLC_Dyn_ParamsMLCID.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxGet_MLC_Dyn_ParamsMLCID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxGet_MLC_Dyn_ParamsMLCID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGet_MLC_Dyn_ParamsMLCID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxGet_MLC_Dyn_ParamsMLCID.Location = New System.Drawing.Point(66, 16)
        Me.TextBoxGet_MLC_Dyn_ParamsMLCID.MaxLength = 0
        Me.TextBoxGet_MLC_Dyn_ParamsMLCID.Name = "TextBoxGet_MLC_Dyn_ParamsMLCID"
        Me.TextBoxGet_MLC_Dyn_ParamsMLCID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxGet_MLC_Dyn_ParamsMLCID.Size = New System.Drawing.Size(32, 20)
        Me.TextBoxGet_MLC_Dyn_ParamsMLCID.TabIndex = 40
        Me.TextBoxGet_MLC_Dyn_ParamsMLCID.Text = "0"
        Me.TextBoxGet_MLC_Dyn_ParamsMLCID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonGet_MLC_Dyn_Params
        '
        Me.ButtonGet_MLC_Dyn_Params.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGet_MLC_Dyn_Params.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonGet_MLC_Dyn_Params.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGet_MLC_Dyn_Params.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonGet_MLC_Dyn_Params.Location = New System.Drawing.Point(24, 67)
        Me.ButtonGet_MLC_Dyn_Params.Name = "ButtonGet_MLC_Dyn_Params"
        Me.ButtonGet_MLC_Dyn_Params.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonGet_MLC_Dyn_Params.Size = New System.Drawing.Size(56, 21)
        Me.ButtonGet_MLC_Dyn_Params.TabIndex = 39
        Me.ButtonGet_MLC_Dyn_Params.Text = "Execute"
        Me.ButtonGet_MLC_Dyn_Params.UseVisualStyleBackColor = False
        '
        'FormCDMA1X_FTM15
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(889, 476)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBoxGet_Active_Flow_List)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBoxGet_RSSI_Value)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBoxActivate_Flow)
        Me.Controls.Add(Me.GroupBoxReset_MLC_PLP_Stats)
        Me.Controls.Add(Me.LabelResults)
        Me.Controls.Add(Me.RichTextBoxResults)
        Me.Controls.Add(Me.GroupBoxSet_NS_Mode)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormCDMA1X_FTM15"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "FormCDMA1X_FTM15"
        Me.GroupBoxSet_NS_Mode.ResumeLayout(False)
        Me.GroupBoxReset_MLC_PLP_Stats.ResumeLayout(False)
        Me.GroupBoxReset_MLC_PLP_Stats.PerformLayout()
        Me.GroupBoxActivate_Flow.ResumeLayout(False)
        Me.GroupBoxActivate_Flow.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBoxGet_RSSI_Value.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBoxGet_Active_Flow_List.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
