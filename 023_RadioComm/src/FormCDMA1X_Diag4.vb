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
    Friend WithEvents LabelReset_PLP_StatsMLC_ID As System.Windows.Forms.Label
    Public WithEvents GroupBoxReset_PLP_Stats As System.Windows.Forms.GroupBox
    Public WithEvents GroupBoxGet_FLO_State As System.Windows.Forms.GroupBox
    Public WithEvents ButtonGet_FLO_State As System.Windows.Forms.Button
    Friend WithEvents ComboBoxGet_FLO_StateSystem As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxReset_PLP_StatsSystem As System.Windows.Forms.ComboBox
    Public WithEvents GroupBoxStart_FLO As System.Windows.Forms.GroupBox
    Public WithEvents ButtonStart_FLO As System.Windows.Forms.Button
    Public WithEvents GroupBoxGet_FLO_Version As System.Windows.Forms.GroupBox
    Public WithEvents ButtonGet_FLO_Version As System.Windows.Forms.Button
    Public WithEvents GroupBoxActivate_Flow As System.Windows.Forms.GroupBox
    Public WithEvents ButtonActivate_Flow As System.Windows.Forms.Button
    Public WithEvents GroupBoxGet_Active_Flow_List As System.Windows.Forms.GroupBox
    Public WithEvents ButtonGet_Active_Flow_List As System.Windows.Forms.Button
    Public WithEvents GroupBoxGet_RSSI_Value As System.Windows.Forms.GroupBox
    Public WithEvents ButtonGet_RSSI_Value As System.Windows.Forms.Button
    Friend WithEvents ComboBoxActivate_FlowBindingType As System.Windows.Forms.ComboBox
    Friend WithEvents LabelFlowID As System.Windows.Forms.Label
    Public WithEvents TextBoxFlowID As System.Windows.Forms.TextBox
    Public WithEvents ButtonDeactivate_Flow As System.Windows.Forms.Button
    Public WithEvents ButtonSetChannel As System.Windows.Forms.Button
    Friend WithEvents NumericUpDownChannel As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelChannel As System.Windows.Forms.Label
    Public WithEvents ButtonGetChannel As System.Windows.Forms.Button
    Public WithEvents GroupBoxChannel As System.Windows.Forms.GroupBox
    Public WithEvents GroupBoxReset_MLC_PLP_Stats As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxReset_MLC_PLP_StatsSystem As System.Windows.Forms.ComboBox
    Public WithEvents ButtonReset_MLC_PLP_Stats As System.Windows.Forms.Button
    Friend WithEvents LabelReset_MLC_PLP_StatsMLC_ID As System.Windows.Forms.Label
    Friend WithEvents ComboBoxGet_FLO_SubstateSystem As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxFTAP_PLP_DataAction As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxFTAP_OIS_Reception_Mode As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxFTAP_WICLIC_Reception_Mode As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxReset_OIS_PLPs_Stats As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxGet_OIS_PLPs_Stats As System.Windows.Forms.ComboBox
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
End Class
