' A Windows Forms window whose designer-managed half declares the form's controls, builds them in
' the constructor and releases its component container on disposal. Every control field is
' declared WithEvents, so event handlers in the class can attach to them with Handles clauses.
' Option Strict Off allows implicit narrowing conversions in the class.
Option Strict Off
Option Explicit On
Partial Friend Class Form3GSM_GSM_1
#Region "Windows Form Designer generated code "
    Inherits System.Windows.Forms.Form
    Public Sub New()
        ' The base Form constructor must run first so the form is fully set up before
        ' InitializeComponent creates and adds the controls.
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only for an explicit Dispose call; on a finalizer pass the managed
        ' components are left alone and only the base cleanup runs.
        If Disposing Then
            ' The container can be Nothing when the form holds no components that need one, so it
            ' is checked before use.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base call runs whether Disposing is True or False, releasing the form's handle and
        ' child controls.
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' These two fields are Public while the rest are Friend, so only these are reachable from
    ''' outside the assembly.
    ''' </summary>
    Public WithEvents GroupBoxAD_CONV As System.Windows.Forms.GroupBox
    Public WithEvents ComboBoxAD_CONV As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButtonCARRIERDynamicPowerAFCDeactivated As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonCARRIERDynamicPowerAFCActivated As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxCARRIERDynamicPower As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxCARRIER_SYN_ATTN As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDownTLPBPALevel As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownGPRS_SENDLLCPDU As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownGPRS_SENDRLC As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownGPRS_SENDPriority As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownGPRS_SENDPeak As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelGPRS_LPBCodingSchemeList As System.Windows.Forms.Label
    ''' <summary>
    ''' Eight fields suffixed TN0 through TN7 give one numeric entry per index 0 to 7; the Gamma
    ''' fields below follow the same eight-way pattern.
    ''' </summary>
    Friend WithEvents NumericUpDownGPRS_LPBCodingSchemeTN0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownGPRS_LPBCodingSchemeTN1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownGPRS_LPBCodingSchemeTN2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownGPRS_LPBCodingSchemeTN3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownGPRS_LPBCodingSchemeTN4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownGPRS_LPBCodingSchemeTN5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownGPRS_LPBCodingSchemeTN6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownGPRS_LPBCodingSchemeTN7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownGPRS_LPBTSC As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownGPRS_LPBTimingAdvance As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownGPRS_LPBAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownGPRS_LPBTavg As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownGPRS_LPBGammaTN0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownGPRS_LPBGammaTN1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownGPRS_LPBGammaTN2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownGPRS_LPBGammaTN3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownGPRS_LPBGammaTN4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownGPRS_LPBGammaTN5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownGPRS_LPBGammaTN6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownGPRS_LPBGammaTN7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBoxGPRSSendLLCFrameType As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The group box and the three call buttons that follow are declared together, and each button
    ''' raises its own Click event.
    ''' </summary>
    Friend WithEvents GroupBoxCall As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonEndCall As System.Windows.Forms.Button
    Friend WithEvents ButtonAnswerCall As System.Windows.Forms.Button
    Friend WithEvents ButtonInitiateCall As System.Windows.Forms.Button
    ''' <summary>
    ''' Three separate checkboxes named for PA level in dBm.
    ''' </summary>
    Friend WithEvents CheckBoxCarrierSynAttnPALevelDBM As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDynamicPowerPALevelDBM As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSetRfPowerPALevelDBM As System.Windows.Forms.CheckBox
#End Region
End Class
