Partial Public Class FormCDMA1X_Diag4
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these fields, and assigning a new control to one
    ''' moves those handlers onto it. The Public fields can also be reached from outside the
    ''' assembly, so renaming or narrowing one may break callers elsewhere.
    ''' </summary>
    Public WithEvents TextBoxReset_PLP_StatsMLC_ID As System.Windows.Forms.TextBox
    Public WithEvents ButtonReset_PLP_Stats As System.Windows.Forms.Button
    ''' <summary>
    ''' Friend fields, unlike the Public ones, are reachable only inside this assembly. This label
    ''' sits at (8, 47) inside GroupBoxReset_PLP_Stats, so its position is relative to that group,
    ''' not to the form.
    ''' </summary>
    Friend WithEvents LabelReset_PLP_StatsMLC_ID As System.Windows.Forms.Label
    Public WithEvents GroupBoxReset_PLP_Stats As System.Windows.Forms.GroupBox
    Public WithEvents GroupBoxGet_FLO_State As System.Windows.Forms.GroupBox
    Public WithEvents ButtonGet_FLO_State As System.Windows.Forms.Button
    ''' <summary>
    ''' Unlike ComboBoxReset_MLC_PLP_StatsSystem, this list gets no items and no starting text in
    ''' InitializeComponent, so it opens empty unless other code fills it.
    ''' ComboBoxReset_PLP_StatsSystem is set up the same way.
    ''' </summary>
    Friend WithEvents ComboBoxGet_FLO_StateSystem As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxReset_PLP_StatsSystem As System.Windows.Forms.ComboBox
    Public WithEvents GroupBoxStart_FLO As System.Windows.Forms.GroupBox
    Public WithEvents ButtonStart_FLO As System.Windows.Forms.Button
    Public WithEvents GroupBoxGet_FLO_Version As System.Windows.Forms.GroupBox
    Public WithEvents ButtonGet_FLO_Version As System.Windows.Forms.Button
    ''' <summary>
    ''' Its caption reads "Flow Control" and it holds the binding-type list, LabelFlowID and the
    ''' Activate button. TextBoxFlowID and ButtonDeactivate_Flow are children of
    ''' GroupBoxGet_RSSI_Value instead.
    ''' </summary>
    Public WithEvents GroupBoxActivate_Flow As System.Windows.Forms.GroupBox
    Public WithEvents ButtonActivate_Flow As System.Windows.Forms.Button
    Public WithEvents GroupBoxGet_Active_Flow_List As System.Windows.Forms.GroupBox
    Public WithEvents ButtonGet_Active_Flow_List As System.Windows.Forms.Button
    Public WithEvents GroupBoxGet_RSSI_Value As System.Windows.Forms.GroupBox
    Public WithEvents ButtonGet_RSSI_Value As System.Windows.Forms.Button
    ''' <summary>
    ''' Items run from "00 - Overhead" to "06 - Fixed Tap" in code order, so SelectedIndex matches
    ''' the leading number: picking "03 - NRT Media" gives index 3. Inserting an item out of order
    ''' breaks that match. The default DropDown style also lets the user type free text, so Text can
    ''' be "Binding Type" or any string while SelectedIndex is -1.
    ''' </summary>
    Friend WithEvents ComboBoxActivate_FlowBindingType As System.Windows.Forms.ComboBox
    Friend WithEvents LabelFlowID As System.Windows.Forms.Label
    Public WithEvents TextBoxFlowID As System.Windows.Forms.TextBox
    Public WithEvents ButtonDeactivate_Flow As System.Windows.Forms.Button
    Public WithEvents ButtonSetChannel As System.Windows.Forms.Button
    ''' <summary>
    ''' No Minimum, Maximum or Increment is set, so the NumericUpDown defaults hold: 0 to 100 in
    ''' steps of 1, starting at 0. It sits in GroupBoxChannel, while the Set Chan and Get Channel
    ''' buttons are in GroupBoxGet_RSSI_Value.
    ''' </summary>
    Friend WithEvents NumericUpDownChannel As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelChannel As System.Windows.Forms.Label
    Public WithEvents ButtonGetChannel As System.Windows.Forms.Button
    Public WithEvents GroupBoxChannel As System.Windows.Forms.GroupBox
    Public WithEvents GroupBoxReset_MLC_PLP_Stats As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Holds "00 - Wide" at index 0 and "01 - Local" at index 1, and shows "SYSTEM" until a choice
    ''' is made. Text alone therefore does not show whether a valid system was picked.
    ''' </summary>
    Friend WithEvents ComboBoxReset_MLC_PLP_StatsSystem As System.Windows.Forms.ComboBox
    Public WithEvents ButtonReset_MLC_PLP_Stats As System.Windows.Forms.Button
    Friend WithEvents LabelReset_MLC_PLP_StatsMLC_ID As System.Windows.Forms.Label
    Friend WithEvents ComboBoxGet_FLO_SubstateSystem As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxFTAP_PLP_DataAction As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxFTAP_OIS_Reception_Mode As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxFTAP_WICLIC_Reception_Mode As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxReset_OIS_PLPs_Stats As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxGet_OIS_PLPs_Stats As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Placed on the form itself at (110, 389), below the group boxes. With AutoScroll on and a
    ''' client area of 1088 by 497, controls that extend past the edge are reached by scrolling.
    ''' </summary>
    Friend WithEvents RichTextBoxResults As System.Windows.Forms.RichTextBox
    Friend WithEvents LabelResults As System.Windows.Forms.Label
    Friend WithEvents ComboBoxMLC_Dynamic_ParamsSystem As System.Windows.Forms.ComboBox
    Friend WithEvents LabelMLC_Dynamic_ParamsMLC_ID As System.Windows.Forms.Label
    Friend WithEvents ComboBoxGet_MLC_PLPSystem As System.Windows.Forms.ComboBox
    Friend WithEvents LabelGet_MLC_PLPMLC_ID As System.Windows.Forms.Label
    Friend WithEvents ComboBoxGet_MLC_InfoSystem As System.Windows.Forms.ComboBox
    Friend WithEvents LabelGet_MLC_InfoMLC_ID As System.Windows.Forms.Label
    Friend WithEvents LabelGet_FLO_PLP_DYN_ParamsFlowID As System.Windows.Forms.Label

    ''' <summary>
    ''' Dim at class level makes this Private. As a Boolean it starts False, so the form opens with
    ''' MLC PLP polling off until code sets it.
    ''' </summary>
    Dim PollingMLCPLP As Boolean

    ''' <summary>
    ''' Control fields declared WithEvents hold Nothing until assigned, so any setup that touches
    ''' them belongs after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose, not from the finalizer. The
        ' container can be Nothing when the form holds no components, hence the null check.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This call runs whether or not components existed, so the base form still releases its
        ' window handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.LabelResults = New System.Windows.Forms.Label
        Me.RichTextBoxResults = New System.Windows.Forms.RichTextBox
        Me.GroupBoxReset_MLC_PLP_Stats = New System.Windows.Forms.GroupBox
        Me.GroupBoxActivate_Flow = New System.Windows.Forms.GroupBox
        Me.ComboBoxActivate_FlowBindingType = New System.Windows.Forms.ComboBox
        Me.LabelFlowID = New System.Windows.Forms.Label
        Me.ButtonActivate_Flow = New System.Windows.Forms.Button
        Me.ComboBoxReset_MLC_PLP_StatsSystem = New System.Windows.Forms.ComboBox
        Me.LabelReset_MLC_PLP_StatsMLC_ID = New System.Windows.Forms.Label
        Me.TextBoxReset_MLC_PLP_StatsMLC_ID = New System.Windows.Forms.TextBox
        Me.ButtonReset_MLC_PLP_Stats = New System.Windows.Forms.Button
        Me.GroupBoxGet_RSSI_Value = New System.Windows.Forms.GroupBox
        Me.ButtonGet_RSSI_Value = New System.Windows.Forms.Button
        Me.GroupBoxGet_Active_Flow_List = New System.Windows.Forms.GroupBox
        Me.ButtonGet_Active_Flow_List = New System.Windows.Forms.Button
        Me.TextBoxMLC_Dynamic_ParamsMLC_ID = New System.Windows.Forms.TextBox
        Me.TextBoxGet_MLC_PLPMLC_ID = New System.Windows.Forms.TextBox
        Me.TextBoxGet_MLC_InfoMLC_ID = New System.Windows.Forms.TextBox
        Me.TextBoxGet_FLO_PLP_DYN_ParamsFlowID = New System.Windows.Forms.TextBox
        Me.ButtonGet_MLC_PLP = New System.Windows.Forms.Button
        Me.TextBoxGetMLCPLPPolling = New System.Windows.Forms.TextBox
        Me.TextBoxReset_PLP_StatsMLC_ID = New System.Windows.Forms.TextBox
        Me.ButtonReset_PLP_Stats = New System.Windows.Forms.Button
        Me.LabelReset_PLP_StatsMLC_ID = New System.Windows.Forms.Label
        Me.GroupBoxReset_PLP_Stats = New System.Windows.Forms.GroupBox
        Me.GroupBoxGet_FLO_State = New System.Windows.Forms.GroupBox
        Me.ButtonGet_FLO_State = New System.Windows.Forms.Button
        Me.ComboBoxGet_FLO_StateSystem = New System.Windows.Forms.ComboBox
        Me.ComboBoxReset_PLP_StatsSystem = New System.Windows.Forms.ComboBox
        Me.GroupBoxStart_FLO = New System.Windows.Forms.GroupBox
        Me.ButtonStart_FLO = New System.Windows.Forms.Button
        Me.GroupBoxGet_FLO_Version = New System.Windows.Forms.GroupBox
        Me.ButtonGet_FLO_Version = New System.Windows.Forms.Button
        Me.TextBoxFlowID = New System.Windows.Forms.TextBox
        Me.ButtonDeactivate_Flow = New System.Windows.Forms.Button
        Me.ButtonSetChannel = New System.Windows.Forms.Button
        Me.NumericUpDownChannel = New System.Windows.Forms.NumericUpDown
        Me.LabelChannel = New System.Windows.Forms.Label
        Me.ButtonGetChannel = New System.Windows.Forms.Button
        Me.GroupBoxChannel = New System.Windows.Forms.GroupBox
        Me.ComboBoxGet_FLO_SubstateSystem = New System.Windows.Forms.ComboBox
        Me.ComboBoxFTAP_PLP_DataAction = New System.Windows.Forms.ComboBox
        Me.ComboBoxFTAP_OIS_Reception_Mode = New System.Windows.Forms.ComboBox
        Me.ComboBoxFTAP_WICLIC_Reception_Mode = New System.Windows.Forms.ComboBox
        Me.ComboBoxReset_OIS_PLPs_Stats = New System.Windows.Forms.ComboBox
        Me.ComboBoxGet_OIS_PLPs_Stats = New System.Windows.Forms.ComboBox
        Me.ComboBoxMLC_Dynamic_ParamsSystem = New System.Windows.Forms.ComboBox
        Me.LabelMLC_Dynamic_ParamsMLC_ID = New System.Windows.Forms.Label
        Me.ComboBoxGet_MLC_PLPSystem = New System.Windows.Forms.ComboBox
        Me.LabelGet_MLC_PLPMLC_ID = New System.Windows.Forms.Label
        Me.ComboBoxGet_MLC_InfoSystem = New System.Windows.Forms.ComboBox
        Me.LabelGet_MLC_InfoMLC_ID = New System.Windows.Forms.Label
        Me.LabelGet_FLO_PLP_DYN_ParamsFlowID = New System.Windows.Forms.Label
        Me.GroupBoxMLC_Dynamic_Params = New System.Windows.Forms.GroupBox
        Me.ButtonMLC_Dynamic_Params = New System.Windows.Forms.Button
        Me.GroupBoxGet_MLC_PLP = New System.Windows.Forms.GroupBox
        Me.GroupBoxGet_MLC_Info = New System.Windows.Forms.GroupBox
        Me.ButtonGet_MLC_Info = New System.Windows.Forms.Button
        Me.GroupBoxGet_Active_MLC_List = New System.Windows.Forms.GroupBox
        Me.ButtonGet_Active_MLC_List = New System.Windows.Forms.Button
        Me.GroupBoxGet_FLO_PLP_DYN_Params = New System.Windows.Forms.GroupBox
        Me.ButtonGet_FLO_PLP_DYN_Params = New System.Windows.Forms.Button
        Me.ButtonPollGetMLCPLPOn = New System.Windows.Forms.Button
        Me.ButtonPollGetMLCPLPOff = New System.Windows.Forms.Button
        Me.LabelGetMLCPLPPolling = New System.Windows.Forms.Label
        Me.GroupBoxFTAP_PLP_Data = New System.Windows.Forms.GroupBox
        Me.ButtonFTAP_PLP_Data = New System.Windows.Forms.Button
        Me.GroupBoxFTAP_OIS_Reception_Mode = New System.Windows.Forms.GroupBox
        Me.ButtonFTAP_OIS_Reception_Mode = New System.Windows.Forms.Button
        Me.GroupBoxFTAP_WICLIC_Reception_Mode = New System.Windows.Forms.GroupBox
        Me.ButtonFTAP_WICLIC_Reception_Mode = New System.Windows.Forms.Button
        Me.GroupBoxReset_OIS_PLPs_Stats = New System.Windows.Forms.GroupBox
        Me.ButtonReset_OIS_PLPs_Stats = New System.Windows.Forms.Button
        Me.GroupBoxGet_OIS_PLPs_Stats = New System.Windows.Forms.GroupBox
        Me.ButtonGet_OIS_PLPs_Stats = New System.Windows.Forms.Button
        Me.GroupBoxGet_FLO_Substate = New System.Windows.Forms.GroupBox
        Me.ButtonGet_FLO_Substate = New System.Windows.Forms.Button
        Me.GroupBoxReset_MLC_PLP_Stats.SuspendLayout()
        Me.GroupBoxActivate_Flow.SuspendLayout()
        Me.GroupBoxGet_RSSI_Value.SuspendLayout()
        Me.GroupBoxGet_Active_Flow_List.SuspendLayout()
        Me.GroupBoxReset_PLP_Stats.SuspendLayout()
        Me.GroupBoxGet_FLO_State.SuspendLayout()
        Me.GroupBoxStart_FLO.SuspendLayout()
        Me.GroupBoxGet_FLO_Version.SuspendLayout()
        Me.GroupBoxChannel.SuspendLayout()
        Me.GroupBoxMLC_Dynamic_Params.SuspendLayout()
        Me.GroupBoxGet_MLC_PLP.SuspendLayout()
        Me.GroupBoxGet_MLC_Info.SuspendLayout()
        Me.GroupBoxGet_Active_MLC_List.SuspendLayout()
        Me.GroupBoxGet_FLO_PLP_DYN_Params.SuspendLayout()
        Me.GroupBoxFTAP_PLP_Data.SuspendLayout()
        Me.GroupBoxFTAP_OIS_Reception_Mode.SuspendLayout()
        Me.GroupBoxFTAP_WICLIC_Reception_Mode.SuspendLayout()
        Me.GroupBoxReset_OIS_PLPs_Stats.SuspendLayout()
        Me.GroupBoxGet_OIS_PLPs_Stats.SuspendLayout()
        Me.GroupBoxGet_FLO_Substate.SuspendLayout()
        Me.SuspendLayout()
        Me.LabelResults.Location = New System.Drawing.Point(4, 389)
        Me.LabelResults.Name = "LabelResults"
        Me.LabelResults.Size = New System.Drawing.Size(100, 17)
        Me.LabelResults.TabIndex = 0
        Me.LabelResults.Text = "Results Details:"
        Me.RichTextBoxResults.Location = New System.Drawing.Point(110, 389)
        Me.RichTextBoxResults.Name = "RichTextBoxResults"
        Me.RichTextBoxResults.Size = New System.Drawing.Size(250, 100)
        Me.RichTextBoxResults.TabIndex = 1
        Me.RichTextBoxResults.Text = ""
        Me.GroupBoxReset_MLC_PLP_Stats.Controls.Add(Me.ComboBoxReset_MLC_PLP_StatsSystem)
        Me.GroupBoxReset_MLC_PLP_Stats.Controls.Add(Me.LabelReset_MLC_PLP_StatsMLC_ID)
        Me.GroupBoxReset_MLC_PLP_Stats.Controls.Add(Me.TextBoxReset_MLC_PLP_StatsMLC_ID)
        Me.GroupBoxReset_MLC_PLP_Stats.Controls.Add(Me.ButtonReset_MLC_PLP_Stats)
        Me.GroupBoxReset_MLC_PLP_Stats.Location = New System.Drawing.Point(4, 4)
        Me.GroupBoxReset_MLC_PLP_Stats.Name = "GroupBoxReset_MLC_PLP_Stats"
        Me.GroupBoxReset_MLC_PLP_Stats.Size = New System.Drawing.Size(260, 76)
        Me.GroupBoxReset_MLC_PLP_Stats.TabIndex = 2
        Me.GroupBoxReset_MLC_PLP_Stats.Text = "Acquire Flo System"
        Me.GroupBoxActivate_Flow.Controls.Add(Me.ComboBoxActivate_FlowBindingType)
        Me.GroupBoxActivate_Flow.Controls.Add(Me.LabelFlowID)
        Me.GroupBoxActivate_Flow.Controls.Add(Me.ButtonActivate_Flow)
        Me.GroupBoxActivate_Flow.Location = New System.Drawing.Point(274, 4)
        Me.GroupBoxActivate_Flow.Name = "GroupBoxActivate_Flow"
        Me.GroupBoxActivate_Flow.Size = New System.Drawing.Size(260, 150)
        Me.GroupBoxActivate_Flow.TabIndex = 3
        Me.GroupBoxActivate_Flow.Text = "Flow Control"
        Me.ComboBoxActivate_FlowBindingType.Items.AddRange(New Object() {"00 - Overhead", "01 - Video Codec", "02 - Audio Codec", "03 - NRT Media", "04 - Datacast", "05 - Tap", "06 - Fixed Tap"})
        Me.ComboBoxActivate_FlowBindingType.Location = New System.Drawing.Point(8, 66)
        Me.ComboBoxActivate_FlowBindingType.Name = "ComboBoxActivate_FlowBindingType"
        Me.ComboBoxActivate_FlowBindingType.Size = New System.Drawing.Size(112, 21)
        Me.ComboBoxActivate_FlowBindingType.TabIndex = 4
        Me.ComboBoxActivate_FlowBindingType.Text = "Binding Type"
        Me.LabelFlowID.Location = New System.Drawing.Point(16, 42)
        Me.LabelFlowID.Name = "LabelFlowID"
        Me.LabelFlowID.Size = New System.Drawing.Size(48, 16)
        Me.LabelFlowID.TabIndex = 5
        Me.LabelFlowID.Text = "Flow ID:"
        Me.ButtonActivate_Flow.Location = New System.Drawing.Point(4, 92)
        Me.ButtonActivate_Flow.Name = "ButtonActivate_Flow"
        Me.ButtonActivate_Flow.Size = New System.Drawing.Size(54, 21)
        Me.ButtonActivate_Flow.TabIndex = 6
        Me.ButtonActivate_Flow.Text = "Activate"
        Me.ComboBoxReset_MLC_PLP_StatsSystem.Items.AddRange(New Object() {"00 - Wide", "01 - Local"})
        Me.ComboBoxReset_MLC_PLP_StatsSystem.Location = New System.Drawing.Point(8, 18)
        Me.ComboBoxReset_MLC_PLP_StatsSystem.Name = "ComboBoxReset_MLC_PLP_StatsSystem"
        Me.ComboBoxReset_MLC_PLP_StatsSystem.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxReset_MLC_PLP_StatsSystem.TabIndex = 7
        Me.ComboBoxReset_MLC_PLP_StatsSystem.Text = "SYSTEM"
        Me.LabelReset_MLC_PLP_StatsMLC_ID.Location = New System.Drawing.Point(134, 18)
        Me.LabelReset_MLC_PLP_StatsMLC_ID.Name = "LabelReset_MLC_PLP_StatsMLC_ID"
        Me.LabelReset_MLC_PLP_StatsMLC_ID.Size = New System.Drawing.Size(100, 17)
        Me.LabelReset_MLC_PLP_StatsMLC_ID.TabIndex = 8
        Me.LabelReset_MLC_PLP_StatsMLC_ID.Text = "MLC_ID:"
        Me.TextBoxReset_MLC_PLP_StatsMLC_ID.Location = New System.Drawing.Point(8, 45)
        Me.TextBoxReset_MLC_PLP_StatsMLC_ID.Name = "TextBoxReset_MLC_PLP_StatsMLC_ID"
        Me.TextBoxReset_MLC_PLP_StatsMLC_ID.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxReset_MLC_PLP_StatsMLC_ID.TabIndex = 9
        Me.ButtonReset_MLC_PLP_Stats.Location = New System.Drawing.Point(114, 45)
        Me.ButtonReset_MLC_PLP_Stats.Name = "ButtonReset_MLC_PLP_Stats"
        Me.ButtonReset_MLC_PLP_Stats.Size = New System.Drawing.Size(100, 23)
        Me.ButtonReset_MLC_PLP_Stats.TabIndex = 10
        Me.ButtonReset_MLC_PLP_Stats.Text = "Execute"
        Me.GroupBoxGet_RSSI_Value.Controls.Add(Me.ButtonGet_RSSI_Value)
        Me.GroupBoxGet_RSSI_Value.Controls.Add(Me.TextBoxFlowID)
        Me.GroupBoxGet_RSSI_Value.Controls.Add(Me.ButtonDeactivate_Flow)
        Me.GroupBoxGet_RSSI_Value.Controls.Add(Me.ButtonSetChannel)
        Me.GroupBoxGet_RSSI_Value.Controls.Add(Me.ButtonGetChannel)
        Me.GroupBoxGet_RSSI_Value.Location = New System.Drawing.Point(544, 4)
        Me.GroupBoxGet_RSSI_Value.Name = "GroupBoxGet_RSSI_Value"
        Me.GroupBoxGet_RSSI_Value.Size = New System.Drawing.Size(260, 78)
        Me.GroupBoxGet_RSSI_Value.TabIndex = 11
        Me.GroupBoxGet_RSSI_Value.Text = "Get_RSSI_Value"
        Me.ButtonGet_RSSI_Value.Location = New System.Drawing.Point(24, 24)
        Me.ButtonGet_RSSI_Value.Name = "ButtonGet_RSSI_Value"
        Me.ButtonGet_RSSI_Value.Size = New System.Drawing.Size(56, 21)
        Me.ButtonGet_RSSI_Value.TabIndex = 12
        Me.ButtonGet_RSSI_Value.Text = "Get"
        Me.GroupBoxGet_Active_Flow_List.Controls.Add(Me.ButtonGet_Active_Flow_List)
        Me.GroupBoxGet_Active_Flow_List.Location = New System.Drawing.Point(814, 4)
        Me.GroupBoxGet_Active_Flow_List.Name = "GroupBoxGet_Active_Flow_List"
        Me.GroupBoxGet_Active_Flow_List.Size = New System.Drawing.Size(260, 49)
        Me.GroupBoxGet_Active_Flow_List.TabIndex = 13
        Me.GroupBoxGet_Active_Flow_List.Text = "Get_Active_Flow_IDs"
        Me.ButtonGet_Active_Flow_List.Location = New System.Drawing.Point(32, 20)
        Me.ButtonGet_Active_Flow_List.Name = "ButtonGet_Active_Flow_List"
        Me.ButtonGet_Active_Flow_List.Size = New System.Drawing.Size(56, 21)
        Me.ButtonGet_Active_Flow_List.TabIndex = 14
        Me.ButtonGet_Active_Flow_List.Text = "Get"
        Me.TextBoxMLC_Dynamic_ParamsMLC_ID.Location = New System.Drawing.Point(8, 18)
        Me.TextBoxMLC_Dynamic_ParamsMLC_ID.Name = "TextBoxMLC_Dynamic_ParamsMLC_ID"
        Me.TextBoxMLC_Dynamic_ParamsMLC_ID.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxMLC_Dynamic_ParamsMLC_ID.TabIndex = 15
        Me.TextBoxGet_MLC_PLPMLC_ID.Location = New System.Drawing.Point(8, 18)
        Me.TextBoxGet_MLC_PLPMLC_ID.Name = "TextBoxGet_MLC_PLPMLC_ID"
        Me.TextBoxGet_MLC_PLPMLC_ID.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxGet_MLC_PLPMLC_ID.TabIndex = 16
        Me.TextBoxGet_MLC_InfoMLC_ID.Location = New System.Drawing.Point(8, 18)
        Me.TextBoxGet_MLC_InfoMLC_ID.Name = "TextBoxGet_MLC_InfoMLC_ID"
        Me.TextBoxGet_MLC_InfoMLC_ID.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxGet_MLC_InfoMLC_ID.TabIndex = 17
        Me.TextBoxGet_FLO_PLP_DYN_ParamsFlowID.Location = New System.Drawing.Point(8, 18)
        Me.TextBoxGet_FLO_PLP_DYN_ParamsFlowID.Name = "TextBoxGet_FLO_PLP_DYN_ParamsFlowID"
        Me.TextBoxGet_FLO_PLP_DYN_ParamsFlowID.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxGet_FLO_PLP_DYN_ParamsFlowID.TabIndex = 18
        Me.ButtonGet_MLC_PLP.Location = New System.Drawing.Point(114, 18)
        Me.ButtonGet_MLC_PLP.Name = "ButtonGet_MLC_PLP"
        Me.ButtonGet_MLC_PLP.Size = New System.Drawing.Size(100, 23)
        Me.ButtonGet_MLC_PLP.TabIndex = 19
        Me.ButtonGet_MLC_PLP.Text = "Get_MLC_PLP"
        Me.TextBoxGetMLCPLPPolling.Location = New System.Drawing.Point(366, 389)
        Me.TextBoxGetMLCPLPPolling.Name = "TextBoxGetMLCPLPPolling"
        Me.TextBoxGetMLCPLPPolling.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxGetMLCPLPPolling.TabIndex = 20
        Me.TextBoxReset_PLP_StatsMLC_ID.Location = New System.Drawing.Point(8, 18)
        Me.TextBoxReset_PLP_StatsMLC_ID.Name = "TextBoxReset_PLP_StatsMLC_ID"
        Me.TextBoxReset_PLP_StatsMLC_ID.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxReset_PLP_StatsMLC_ID.TabIndex = 21
        Me.ButtonReset_PLP_Stats.Location = New System.Drawing.Point(114, 18)
        Me.ButtonReset_PLP_Stats.Name = "ButtonReset_PLP_Stats"
        Me.ButtonReset_PLP_Stats.Size = New System.Drawing.Size(100, 23)
        Me.ButtonReset_PLP_Stats.TabIndex = 22
        Me.ButtonReset_PLP_Stats.Text = "Reset_PLP_Stats"
        Me.LabelReset_PLP_StatsMLC_ID.Location = New System.Drawing.Point(8, 47)
        Me.LabelReset_PLP_StatsMLC_ID.Name = "LabelReset_PLP_StatsMLC_ID"
        Me.LabelReset_PLP_StatsMLC_ID.Size = New System.Drawing.Size(100, 17)
        Me.LabelReset_PLP_StatsMLC_ID.TabIndex = 23
        Me.LabelReset_PLP_StatsMLC_ID.Text = "MLC_ID:"
        Me.GroupBoxReset_PLP_Stats.Controls.Add(Me.TextBoxReset_PLP_StatsMLC_ID)
        Me.GroupBoxReset_PLP_Stats.Controls.Add(Me.ButtonReset_PLP_Stats)
        Me.GroupBoxReset_PLP_Stats.Controls.Add(Me.LabelReset_PLP_StatsMLC_ID)
        Me.GroupBoxReset_PLP_Stats.Controls.Add(Me.ComboBoxReset_PLP_StatsSystem)
        Me.GroupBoxReset_PLP_Stats.Location = New System.Drawing.Point(814, 59)
        Me.GroupBoxReset_PLP_Stats.Name = "GroupBoxReset_PLP_Stats"
        Me.GroupBoxReset_PLP_Stats.Size = New System.Drawing.Size(260, 76)
        Me.GroupBoxReset_PLP_Stats.TabIndex = 24
        Me.GroupBoxReset_PLP_Stats.Text = "Reset_PLP_Stats"
        Me.GroupBoxGet_FLO_State.Controls.Add(Me.ButtonGet_FLO_State)
        Me.GroupBoxGet_FLO_State.Controls.Add(Me.ComboBoxGet_FLO_StateSystem)
        Me.GroupBoxGet_FLO_State.Location = New System.Drawing.Point(4, 86)
        Me.GroupBoxGet_FLO_State.Name = "GroupBoxGet_FLO_State"
        Me.GroupBoxGet_FLO_State.Size = New System.Drawing.Size(260, 49)
        Me.GroupBoxGet_FLO_State.TabIndex = 25
        Me.GroupBoxGet_FLO_State.Text = "Get_FLO_State"
        Me.ButtonGet_FLO_State.Location = New System.Drawing.Point(8, 18)
        Me.ButtonGet_FLO_State.Name = "ButtonGet_FLO_State"
        Me.ButtonGet_FLO_State.Size = New System.Drawing.Size(100, 23)
        Me.ButtonGet_FLO_State.TabIndex = 26
        Me.ButtonGet_FLO_State.Text = "Get_FLO_State"
        Me.ComboBoxGet_FLO_StateSystem.Location = New System.Drawing.Point(114, 18)
        Me.ComboBoxGet_FLO_StateSystem.Name = "ComboBoxGet_FLO_StateSystem"
        Me.ComboBoxGet_FLO_StateSystem.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxGet_FLO_StateSystem.TabIndex = 27
        Me.ComboBoxReset_PLP_StatsSystem.Location = New System.Drawing.Point(114, 47)
        Me.ComboBoxReset_PLP_StatsSystem.Name = "ComboBoxReset_PLP_StatsSystem"
        Me.ComboBoxReset_PLP_StatsSystem.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxReset_PLP_StatsSystem.TabIndex = 28
        Me.GroupBoxStart_FLO.Controls.Add(Me.ButtonStart_FLO)
        Me.GroupBoxStart_FLO.Location = New System.Drawing.Point(544, 88)
        Me.GroupBoxStart_FLO.Name = "GroupBoxStart_FLO"
        Me.GroupBoxStart_FLO.Size = New System.Drawing.Size(260, 49)
        Me.GroupBoxStart_FLO.TabIndex = 29
        Me.GroupBoxStart_FLO.Text = "Start_FLO"
        Me.ButtonStart_FLO.Location = New System.Drawing.Point(8, 18)
        Me.ButtonStart_FLO.Name = "ButtonStart_FLO"
        Me.ButtonStart_FLO.Size = New System.Drawing.Size(100, 23)
        Me.ButtonStart_FLO.TabIndex = 30
        Me.ButtonStart_FLO.Text = "Start_FLO"
        Me.GroupBoxGet_FLO_Version.Controls.Add(Me.ButtonGet_FLO_Version)
        Me.GroupBoxGet_FLO_Version.Location = New System.Drawing.Point(4, 141)
        Me.GroupBoxGet_FLO_Version.Name = "GroupBoxGet_FLO_Version"
        Me.GroupBoxGet_FLO_Version.Size = New System.Drawing.Size(260, 49)
        Me.GroupBoxGet_FLO_Version.TabIndex = 31
        Me.GroupBoxGet_FLO_Version.Text = "Get_FLO_Version"
        Me.ButtonGet_FLO_Version.Location = New System.Drawing.Point(8, 18)
        Me.ButtonGet_FLO_Version.Name = "ButtonGet_FLO_Version"
        Me.ButtonGet_FLO_Version.Size = New System.Drawing.Size(100, 23)
        Me.ButtonGet_FLO_Version.TabIndex = 32
        Me.ButtonGet_FLO_Version.Text = "Get_FLO_Version"
        Me.TextBoxFlowID.Location = New System.Drawing.Point(8, 18)
        Me.TextBoxFlowID.Name = "TextBoxFlowID"
        Me.TextBoxFlowID.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxFlowID.TabIndex = 33
        Me.ButtonDeactivate_Flow.Location = New System.Drawing.Point(114, 18)
        Me.ButtonDeactivate_Flow.Name = "ButtonDeactivate_Flow"
        Me.ButtonDeactivate_Flow.Size = New System.Drawing.Size(100, 23)
        Me.ButtonDeactivate_Flow.TabIndex = 34
        Me.ButtonDeactivate_Flow.Text = "Deactivate_Flow"
        Me.ButtonSetChannel.Location = New System.Drawing.Point(8, 47)
        Me.ButtonSetChannel.Name = "ButtonSetChannel"
        Me.ButtonSetChannel.Size = New System.Drawing.Size(100, 23)
        Me.ButtonSetChannel.TabIndex = 35
        Me.ButtonSetChannel.Text = "Set Chan"
        Me.NumericUpDownChannel.Location = New System.Drawing.Point(8, 18)
        Me.NumericUpDownChannel.Name = "NumericUpDownChannel"
        Me.NumericUpDownChannel.Size = New System.Drawing.Size(80, 20)
        Me.NumericUpDownChannel.TabIndex = 36
        Me.LabelChannel.Location = New System.Drawing.Point(94, 18)
        Me.LabelChannel.Name = "LabelChannel"
        Me.LabelChannel.Size = New System.Drawing.Size(100, 17)
        Me.LabelChannel.TabIndex = 37
        Me.LabelChannel.Text = "Channel:"
        Me.ButtonGetChannel.Location = New System.Drawing.Point(114, 47)
        Me.ButtonGetChannel.Name = "ButtonGetChannel"
        Me.ButtonGetChannel.Size = New System.Drawing.Size(100, 23)
        Me.ButtonGetChannel.TabIndex = 38
        Me.ButtonGetChannel.Text = "Get Channel"
        Me.GroupBoxChannel.Controls.Add(Me.NumericUpDownChannel)
        Me.GroupBoxChannel.Controls.Add(Me.LabelChannel)
        Me.GroupBoxChannel.Location = New System.Drawing.Point(814, 141)
        Me.GroupBoxChannel.Name = "GroupBoxChannel"
        Me.GroupBoxChannel.Size = New System.Drawing.Size(260, 46)
        Me.GroupBoxChannel.TabIndex = 39
        Me.GroupBoxChannel.Text = "Channel"
        Me.ComboBoxGet_FLO_SubstateSystem.Location = New System.Drawing.Point(8, 18)
        Me.ComboBoxGet_FLO_SubstateSystem.Name = "ComboBoxGet_FLO_SubstateSystem"
        Me.ComboBoxGet_FLO_SubstateSystem.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxGet_FLO_SubstateSystem.TabIndex = 40
        Me.ComboBoxFTAP_PLP_DataAction.Location = New System.Drawing.Point(8, 18)
        Me.ComboBoxFTAP_PLP_DataAction.Name = "ComboBoxFTAP_PLP_DataAction"
        Me.ComboBoxFTAP_PLP_DataAction.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxFTAP_PLP_DataAction.TabIndex = 41
        Me.ComboBoxFTAP_OIS_Reception_Mode.Location = New System.Drawing.Point(8, 18)
        Me.ComboBoxFTAP_OIS_Reception_Mode.Name = "ComboBoxFTAP_OIS_Reception_Mode"
        Me.ComboBoxFTAP_OIS_Reception_Mode.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxFTAP_OIS_Reception_Mode.TabIndex = 42
        Me.ComboBoxFTAP_WICLIC_Reception_Mode.Location = New System.Drawing.Point(8, 18)
        Me.ComboBoxFTAP_WICLIC_Reception_Mode.Name = "ComboBoxFTAP_WICLIC_Reception_Mode"
        Me.ComboBoxFTAP_WICLIC_Reception_Mode.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxFTAP_WICLIC_Reception_Mode.TabIndex = 43
        Me.ComboBoxReset_OIS_PLPs_Stats.Location = New System.Drawing.Point(8, 18)
        Me.ComboBoxReset_OIS_PLPs_Stats.Name = "ComboBoxReset_OIS_PLPs_Stats"
        Me.ComboBoxReset_OIS_PLPs_Stats.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxReset_OIS_PLPs_Stats.TabIndex = 44
        Me.ComboBoxGet_OIS_PLPs_Stats.Location = New System.Drawing.Point(8, 18)
        Me.ComboBoxGet_OIS_PLPs_Stats.Name = "ComboBoxGet_OIS_PLPs_Stats"
        Me.ComboBoxGet_OIS_PLPs_Stats.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxGet_OIS_PLPs_Stats.TabIndex = 45
        Me.ComboBoxMLC_Dynamic_ParamsSystem.Location = New System.Drawing.Point(114, 18)
        Me.ComboBoxMLC_Dynamic_ParamsSystem.Name = "ComboBoxMLC_Dynamic_ParamsSystem"
        Me.ComboBoxMLC_Dynamic_ParamsSystem.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxMLC_Dynamic_ParamsSystem.TabIndex = 46
        Me.LabelMLC_Dynamic_ParamsMLC_ID.Location = New System.Drawing.Point(8, 45)
        Me.LabelMLC_Dynamic_ParamsMLC_ID.Name = "LabelMLC_Dynamic_ParamsMLC_ID"
        Me.LabelMLC_Dynamic_ParamsMLC_ID.Size = New System.Drawing.Size(100, 17)
        Me.LabelMLC_Dynamic_ParamsMLC_ID.TabIndex = 47
        Me.LabelMLC_Dynamic_ParamsMLC_ID.Text = "MLC_ID:"
        Me.ComboBoxGet_MLC_PLPSystem.Location = New System.Drawing.Point(8, 47)
        Me.ComboBoxGet_MLC_PLPSystem.Name = "ComboBoxGet_MLC_PLPSystem"
        Me.ComboBoxGet_MLC_PLPSystem.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxGet_MLC_PLPSystem.TabIndex = 48
        Me.LabelGet_MLC_PLPMLC_ID.Location = New System.Drawing.Point(134, 47)
        Me.LabelGet_MLC_PLPMLC_ID.Name = "LabelGet_MLC_PLPMLC_ID"
        Me.LabelGet_MLC_PLPMLC_ID.Size = New System.Drawing.Size(100, 17)
        Me.LabelGet_MLC_PLPMLC_ID.TabIndex = 49
        Me.LabelGet_MLC_PLPMLC_ID.Text = "MLC_ID:"
        Me.ComboBoxGet_MLC_InfoSystem.Location = New System.Drawing.Point(114, 18)
        Me.ComboBoxGet_MLC_InfoSystem.Name = "ComboBoxGet_MLC_InfoSystem"
        Me.ComboBoxGet_MLC_InfoSystem.Size = New System.Drawing.Size(120, 21)
        Me.ComboBoxGet_MLC_InfoSystem.TabIndex = 50
        Me.LabelGet_MLC_InfoMLC_ID.Location = New System.Drawing.Point(8, 45)
        Me.LabelGet_MLC_InfoMLC_ID.Name = "LabelGet_MLC_InfoMLC_ID"
        Me.LabelGet_MLC_InfoMLC_ID.Size = New System.Drawing.Size(100, 17)
        Me.LabelGet_MLC_InfoMLC_ID.TabIndex = 51
        Me.LabelGet_MLC_InfoMLC_ID.Text = "MLC_ID:"
        Me.LabelGet_FLO_PLP_DYN_ParamsFlowID.Location = New System.Drawing.Point(114, 18)
        Me.LabelGet_FLO_PLP_DYN_ParamsFlowID.Name = "LabelGet_FLO_PLP_DYN_ParamsFlowID"
        Me.LabelGet_FLO_PLP_DYN_ParamsFlowID.Size = New System.Drawing.Size(100, 17)
        Me.LabelGet_FLO_PLP_DYN_ParamsFlowID.TabIndex = 52
        Me.LabelGet_FLO_PLP_DYN_ParamsFlowID.Text = "Flow ID:"
        Me.GroupBoxMLC_Dynamic_Params.Controls.Add(Me.TextBoxMLC_Dynamic_ParamsMLC_ID)
        Me.GroupBoxMLC_Dynamic_Params.Controls.Add(Me.ComboBoxMLC_Dynamic_ParamsSystem)
        Me.GroupBoxMLC_Dynamic_Params.Controls.Add(Me.LabelMLC_Dynamic_ParamsMLC_ID)
        Me.GroupBoxMLC_Dynamic_Params.Controls.Add(Me.ButtonMLC_Dynamic_Params)
        Me.GroupBoxMLC_Dynamic_Params.Location = New System.Drawing.Point(544, 143)
        Me.GroupBoxMLC_Dynamic_Params.Name = "GroupBoxMLC_Dynamic_Params"
        Me.GroupBoxMLC_Dynamic_Params.Size = New System.Drawing.Size(260, 76)
        Me.GroupBoxMLC_Dynamic_Params.TabIndex = 53
        Me.GroupBoxMLC_Dynamic_Params.Text = "MLC_Dynamic_Params"
        Me.ButtonMLC_Dynamic_Params.Location = New System.Drawing.Point(114, 45)
        Me.ButtonMLC_Dynamic_Params.Name = "ButtonMLC_Dynamic_Params"
        Me.ButtonMLC_Dynamic_Params.Size = New System.Drawing.Size(100, 23)
        Me.ButtonMLC_Dynamic_Params.TabIndex = 54
        Me.ButtonMLC_Dynamic_Params.Text = "MLC_Dynamic_Params"
        Me.GroupBoxGet_MLC_PLP.Controls.Add(Me.TextBoxGet_MLC_PLPMLC_ID)
        Me.GroupBoxGet_MLC_PLP.Controls.Add(Me.ButtonGet_MLC_PLP)
        Me.GroupBoxGet_MLC_PLP.Controls.Add(Me.ComboBoxGet_MLC_PLPSystem)
        Me.GroupBoxGet_MLC_PLP.Controls.Add(Me.LabelGet_MLC_PLPMLC_ID)
        Me.GroupBoxGet_MLC_PLP.Location = New System.Drawing.Point(274, 160)
        Me.GroupBoxGet_MLC_PLP.Name = "GroupBoxGet_MLC_PLP"
        Me.GroupBoxGet_MLC_PLP.Size = New System.Drawing.Size(260, 76)
        Me.GroupBoxGet_MLC_PLP.TabIndex = 55
        Me.GroupBoxGet_MLC_PLP.Text = "Get_MLC_PLP"
        Me.GroupBoxGet_MLC_Info.Controls.Add(Me.TextBoxGet_MLC_InfoMLC_ID)
        Me.GroupBoxGet_MLC_Info.Controls.Add(Me.ComboBoxGet_MLC_InfoSystem)
        Me.GroupBoxGet_MLC_Info.Controls.Add(Me.LabelGet_MLC_InfoMLC_ID)
        Me.GroupBoxGet_MLC_Info.Controls.Add(Me.ButtonGet_MLC_Info)
        Me.GroupBoxGet_MLC_Info.Location = New System.Drawing.Point(814, 193)
        Me.GroupBoxGet_MLC_Info.Name = "GroupBoxGet_MLC_Info"
        Me.GroupBoxGet_MLC_Info.Size = New System.Drawing.Size(260, 76)
        Me.GroupBoxGet_MLC_Info.TabIndex = 56
        Me.GroupBoxGet_MLC_Info.Text = "Get_MLC_Info"
        Me.ButtonGet_MLC_Info.Location = New System.Drawing.Point(114, 45)
        Me.ButtonGet_MLC_Info.Name = "ButtonGet_MLC_Info"
        Me.ButtonGet_MLC_Info.Size = New System.Drawing.Size(100, 23)
        Me.ButtonGet_MLC_Info.TabIndex = 57
        Me.ButtonGet_MLC_Info.Text = "Get_MLC_Info"
        Me.GroupBoxGet_Active_MLC_List.Controls.Add(Me.ButtonGet_Active_MLC_List)
        Me.GroupBoxGet_Active_MLC_List.Location = New System.Drawing.Point(4, 196)
        Me.GroupBoxGet_Active_MLC_List.Name = "GroupBoxGet_Active_MLC_List"
        Me.GroupBoxGet_Active_MLC_List.Size = New System.Drawing.Size(260, 49)
        Me.GroupBoxGet_Active_MLC_List.TabIndex = 58
        Me.GroupBoxGet_Active_MLC_List.Text = "Get_Active_MLC_List"
        Me.ButtonGet_Active_MLC_List.Location = New System.Drawing.Point(8, 18)
        Me.ButtonGet_Active_MLC_List.Name = "ButtonGet_Active_MLC_List"
        Me.ButtonGet_Active_MLC_List.Size = New System.Drawing.Size(100, 23)
        Me.ButtonGet_Active_MLC_List.TabIndex = 59
        Me.ButtonGet_Active_MLC_List.Text = "Get_Active_MLC_List"
        Me.GroupBoxGet_FLO_PLP_DYN_Params.Controls.Add(Me.TextBoxGet_FLO_PLP_DYN_ParamsFlowID)
        Me.GroupBoxGet_FLO_PLP_DYN_Params.Controls.Add(Me.LabelGet_FLO_PLP_DYN_ParamsFlowID)
        Me.GroupBoxGet_FLO_PLP_DYN_Params.Controls.Add(Me.ButtonGet_FLO_PLP_DYN_Params)
        Me.GroupBoxGet_FLO_PLP_DYN_Params.Controls.Add(Me.ButtonPollGetMLCPLPOn)
        Me.GroupBoxGet_FLO_PLP_DYN_Params.Controls.Add(Me.ButtonPollGetMLCPLPOff)
        Me.GroupBoxGet_FLO_PLP_DYN_Params.Controls.Add(Me.LabelGetMLCPLPPolling)
        Me.GroupBoxGet_FLO_PLP_DYN_Params.Location = New System.Drawing.Point(544, 225)
        Me.GroupBoxGet_FLO_PLP_DYN_Params.Name = "GroupBoxGet_FLO_PLP_DYN_Params"
        Me.GroupBoxGet_FLO_PLP_DYN_Params.Size = New System.Drawing.Size(260, 104)
        Me.GroupBoxGet_FLO_PLP_DYN_Params.TabIndex = 60
        Me.GroupBoxGet_FLO_PLP_DYN_Params.Text = "Get_FLO_PLP_DYN_Params"
        Me.ButtonGet_FLO_PLP_DYN_Params.Location = New System.Drawing.Point(8, 44)
        Me.ButtonGet_FLO_PLP_DYN_Params.Name = "ButtonGet_FLO_PLP_DYN_Params"
        Me.ButtonGet_FLO_PLP_DYN_Params.Size = New System.Drawing.Size(100, 23)
        Me.ButtonGet_FLO_PLP_DYN_Params.TabIndex = 61
        Me.ButtonGet_FLO_PLP_DYN_Params.Text = "Get_FLO_PLP_DYN_Params"
        Me.ButtonPollGetMLCPLPOn.Location = New System.Drawing.Point(114, 44)
        Me.ButtonPollGetMLCPLPOn.Name = "ButtonPollGetMLCPLPOn"
        Me.ButtonPollGetMLCPLPOn.Size = New System.Drawing.Size(100, 23)
        Me.ButtonPollGetMLCPLPOn.TabIndex = 62
        Me.ButtonPollGetMLCPLPOn.Text = "Poll Get MLCPLPOn"
        Me.ButtonPollGetMLCPLPOff.Location = New System.Drawing.Point(8, 73)
        Me.ButtonPollGetMLCPLPOff.Name = "ButtonPollGetMLCPLPOff"
        Me.ButtonPollGetMLCPLPOff.Size = New System.Drawing.Size(100, 23)
        Me.ButtonPollGetMLCPLPOff.TabIndex = 63
        Me.ButtonPollGetMLCPLPOff.Text = "Poll Get MLCPLPOff"
        Me.LabelGetMLCPLPPolling.Location = New System.Drawing.Point(114, 73)
        Me.LabelGetMLCPLPPolling.Name = "LabelGetMLCPLPPolling"
        Me.LabelGetMLCPLPPolling.Size = New System.Drawing.Size(100, 17)
        Me.LabelGetMLCPLPPolling.TabIndex = 64
        Me.LabelGetMLCPLPPolling.Text = "Get MLCPLPPolling:"
        Me.GroupBoxFTAP_PLP_Data.Controls.Add(Me.ComboBoxFTAP_PLP_DataAction)
        Me.GroupBoxFTAP_PLP_Data.Controls.Add(Me.ButtonFTAP_PLP_Data)
        Me.GroupBoxFTAP_PLP_Data.Location = New System.Drawing.Point(274, 242)
        Me.GroupBoxFTAP_PLP_Data.Name = "GroupBoxFTAP_PLP_Data"
        Me.GroupBoxFTAP_PLP_Data.Size = New System.Drawing.Size(260, 49)
        Me.GroupBoxFTAP_PLP_Data.TabIndex = 65
        Me.GroupBoxFTAP_PLP_Data.Text = "FTAP_PLP_Data"
        Me.ButtonFTAP_PLP_Data.Location = New System.Drawing.Point(134, 18)
        Me.ButtonFTAP_PLP_Data.Name = "ButtonFTAP_PLP_Data"
        Me.ButtonFTAP_PLP_Data.Size = New System.Drawing.Size(100, 23)
        Me.ButtonFTAP_PLP_Data.TabIndex = 66
        Me.ButtonFTAP_PLP_Data.Text = "FTAP_PLP_Data"
        Me.GroupBoxFTAP_OIS_Reception_Mode.Controls.Add(Me.ComboBoxFTAP_OIS_Reception_Mode)
        Me.GroupBoxFTAP_OIS_Reception_Mode.Controls.Add(Me.ButtonFTAP_OIS_Reception_Mode)
        Me.GroupBoxFTAP_OIS_Reception_Mode.Location = New System.Drawing.Point(4, 251)
        Me.GroupBoxFTAP_OIS_Reception_Mode.Name = "GroupBoxFTAP_OIS_Reception_Mode"
        Me.GroupBoxFTAP_OIS_Reception_Mode.Size = New System.Drawing.Size(260, 49)
        Me.GroupBoxFTAP_OIS_Reception_Mode.TabIndex = 67
        Me.GroupBoxFTAP_OIS_Reception_Mode.Text = "FTAP_OIS_Reception_Mode"
        Me.ButtonFTAP_OIS_Reception_Mode.Location = New System.Drawing.Point(134, 18)
        Me.ButtonFTAP_OIS_Reception_Mode.Name = "ButtonFTAP_OIS_Reception_Mode"
        Me.ButtonFTAP_OIS_Reception_Mode.Size = New System.Drawing.Size(100, 23)
        Me.ButtonFTAP_OIS_Reception_Mode.TabIndex = 68
        Me.ButtonFTAP_OIS_Reception_Mode.Text = "FTAP_OIS_Reception_Mode"
        Me.GroupBoxFTAP_WICLIC_Reception_Mode.Controls.Add(Me.ComboBoxFTAP_WICLIC_Reception_Mode)
        Me.GroupBoxFTAP_WICLIC_Reception_Mode.Controls.Add(Me.ButtonFTAP_WICLIC_Reception_Mode)
        Me.GroupBoxFTAP_WICLIC_Reception_Mode.Location = New System.Drawing.Point(814, 275)
        Me.GroupBoxFTAP_WICLIC_Reception_Mode.Name = "GroupBoxFTAP_WICLIC_Reception_Mode"
        Me.GroupBoxFTAP_WICLIC_Reception_Mode.Size = New System.Drawing.Size(260, 49)
        Me.GroupBoxFTAP_WICLIC_Reception_Mode.TabIndex = 69
        Me.GroupBoxFTAP_WICLIC_Reception_Mode.Text = "FTAP_WICLIC_Reception_Mode"
        Me.ButtonFTAP_WICLIC_Reception_Mode.Location = New System.Drawing.Point(134, 18)
        Me.ButtonFTAP_WICLIC_Reception_Mode.Name = "ButtonFTAP_WICLIC_Reception_Mode"
        Me.ButtonFTAP_WICLIC_Reception_Mode.Size = New System.Drawing.Size(100, 23)
        Me.ButtonFTAP_WICLIC_Reception_Mode.TabIndex = 70
        Me.ButtonFTAP_WICLIC_Reception_Mode.Text = "FTAP_WICLIC_Reception_Mode"
        Me.GroupBoxReset_OIS_PLPs_Stats.Controls.Add(Me.ComboBoxReset_OIS_PLPs_Stats)
        Me.GroupBoxReset_OIS_PLPs_Stats.Controls.Add(Me.ButtonReset_OIS_PLPs_Stats)
        Me.GroupBoxReset_OIS_PLPs_Stats.Location = New System.Drawing.Point(274, 297)
        Me.GroupBoxReset_OIS_PLPs_Stats.Name = "GroupBoxReset_OIS_PLPs_Stats"
        Me.GroupBoxReset_OIS_PLPs_Stats.Size = New System.Drawing.Size(260, 49)
        Me.GroupBoxReset_OIS_PLPs_Stats.TabIndex = 71
        Me.GroupBoxReset_OIS_PLPs_Stats.Text = "Reset_OIS_PLPs_Stats"
        Me.ButtonReset_OIS_PLPs_Stats.Location = New System.Drawing.Point(134, 18)
        Me.ButtonReset_OIS_PLPs_Stats.Name = "ButtonReset_OIS_PLPs_Stats"
        Me.ButtonReset_OIS_PLPs_Stats.Size = New System.Drawing.Size(100, 23)
        Me.ButtonReset_OIS_PLPs_Stats.TabIndex = 72
        Me.ButtonReset_OIS_PLPs_Stats.Text = "Reset_OIS_PLPs_Stats"
        Me.GroupBoxGet_OIS_PLPs_Stats.Controls.Add(Me.ComboBoxGet_OIS_PLPs_Stats)
        Me.GroupBoxGet_OIS_PLPs_Stats.Controls.Add(Me.ButtonGet_OIS_PLPs_Stats)
        Me.GroupBoxGet_OIS_PLPs_Stats.Location = New System.Drawing.Point(4, 306)
        Me.GroupBoxGet_OIS_PLPs_Stats.Name = "GroupBoxGet_OIS_PLPs_Stats"
        Me.GroupBoxGet_OIS_PLPs_Stats.Size = New System.Drawing.Size(260, 49)
        Me.GroupBoxGet_OIS_PLPs_Stats.TabIndex = 73
        Me.GroupBoxGet_OIS_PLPs_Stats.Text = "Get_OIS_PLPs_Stats"
        Me.ButtonGet_OIS_PLPs_Stats.Location = New System.Drawing.Point(134, 18)
        Me.ButtonGet_OIS_PLPs_Stats.Name = "ButtonGet_OIS_PLPs_Stats"
        Me.ButtonGet_OIS_PLPs_Stats.Size = New System.Drawing.Size(100, 23)
        Me.ButtonGet_OIS_PLPs_Stats.TabIndex = 74
        Me.ButtonGet_OIS_PLPs_Stats.Text = "Get_OIS_PLPs_Stats"
        Me.GroupBoxGet_FLO_Substate.Controls.Add(Me.ComboBoxGet_FLO_SubstateSystem)
        Me.GroupBoxGet_FLO_Substate.Controls.Add(Me.ButtonGet_FLO_Substate)
        Me.GroupBoxGet_FLO_Substate.Location = New System.Drawing.Point(814, 330)
        Me.GroupBoxGet_FLO_Substate.Name = "GroupBoxGet_FLO_Substate"
        Me.GroupBoxGet_FLO_Substate.Size = New System.Drawing.Size(260, 49)
        Me.GroupBoxGet_FLO_Substate.TabIndex = 75
        Me.GroupBoxGet_FLO_Substate.Text = "Get_FLO_Substate"
        Me.ButtonGet_FLO_Substate.Location = New System.Drawing.Point(134, 18)
        Me.ButtonGet_FLO_Substate.Name = "ButtonGet_FLO_Substate"
        Me.ButtonGet_FLO_Substate.Size = New System.Drawing.Size(100, 23)
        Me.ButtonGet_FLO_Substate.TabIndex = 76
        Me.ButtonGet_FLO_Substate.Text = "Get_FLO_Substate"
        '
        'FormCDMA1X_Diag4
        '
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1088, 497)
        Me.Controls.Add(Me.LabelResults)
        Me.Controls.Add(Me.RichTextBoxResults)
        Me.Controls.Add(Me.GroupBoxReset_MLC_PLP_Stats)
        Me.Controls.Add(Me.GroupBoxActivate_Flow)
        Me.Controls.Add(Me.GroupBoxGet_RSSI_Value)
        Me.Controls.Add(Me.GroupBoxGet_Active_Flow_List)
        Me.Controls.Add(Me.TextBoxGetMLCPLPPolling)
        Me.Controls.Add(Me.GroupBoxReset_PLP_Stats)
        Me.Controls.Add(Me.GroupBoxGet_FLO_State)
        Me.Controls.Add(Me.GroupBoxStart_FLO)
        Me.Controls.Add(Me.GroupBoxGet_FLO_Version)
        Me.Controls.Add(Me.GroupBoxChannel)
        Me.Controls.Add(Me.GroupBoxMLC_Dynamic_Params)
        Me.Controls.Add(Me.GroupBoxGet_MLC_PLP)
        Me.Controls.Add(Me.GroupBoxGet_MLC_Info)
        Me.Controls.Add(Me.GroupBoxGet_Active_MLC_List)
        Me.Controls.Add(Me.GroupBoxGet_FLO_PLP_DYN_Params)
        Me.Controls.Add(Me.GroupBoxFTAP_PLP_Data)
        Me.Controls.Add(Me.GroupBoxFTAP_OIS_Reception_Mode)
        Me.Controls.Add(Me.GroupBoxFTAP_WICLIC_Reception_Mode)
        Me.Controls.Add(Me.GroupBoxReset_OIS_PLPs_Stats)
        Me.Controls.Add(Me.GroupBoxGet_OIS_PLPs_Stats)
        Me.Controls.Add(Me.GroupBoxGet_FLO_Substate)
        Me.Name = "FormCDMA1X_Diag4"
        Me.Text = "Diag MediaFlo"
        Me.GroupBoxReset_MLC_PLP_Stats.ResumeLayout(False)
        Me.GroupBoxActivate_Flow.ResumeLayout(False)
        Me.GroupBoxGet_RSSI_Value.ResumeLayout(False)
        Me.GroupBoxGet_Active_Flow_List.ResumeLayout(False)
        Me.GroupBoxReset_PLP_Stats.ResumeLayout(False)
        Me.GroupBoxGet_FLO_State.ResumeLayout(False)
        Me.GroupBoxStart_FLO.ResumeLayout(False)
        Me.GroupBoxGet_FLO_Version.ResumeLayout(False)
        Me.GroupBoxChannel.ResumeLayout(False)
        Me.GroupBoxMLC_Dynamic_Params.ResumeLayout(False)
        Me.GroupBoxGet_MLC_PLP.ResumeLayout(False)
        Me.GroupBoxGet_MLC_Info.ResumeLayout(False)
        Me.GroupBoxGet_Active_MLC_List.ResumeLayout(False)
        Me.GroupBoxGet_FLO_PLP_DYN_Params.ResumeLayout(False)
        Me.GroupBoxFTAP_PLP_Data.ResumeLayout(False)
        Me.GroupBoxFTAP_OIS_Reception_Mode.ResumeLayout(False)
        Me.GroupBoxFTAP_WICLIC_Reception_Mode.ResumeLayout(False)
        Me.GroupBoxReset_OIS_PLPs_Stats.ResumeLayout(False)
        Me.GroupBoxGet_OIS_PLPs_Stats.ResumeLayout(False)
        Me.GroupBoxGet_FLO_Substate.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
