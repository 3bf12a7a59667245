' Declares the fields of a Windows form: carrier controls for a data sequence, channel, PA levels,
' dynamic power bursts and step power, AFC radio buttons and on/off buttons, plus an A/D
' conversion group box and a PA level spinner. The constructor builds the controls through
' InitializeComponent, and Dispose releases the components container before the base form. A
' private Boolean flag, Stop_RQBER_Polling, is kept as form state.
Partial Friend Class FormCommon_P2K_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets any method with a matching Handles clause receive this control's events, and
    ''' assigning a new control to the field moves those handlers to it.
    ''' </summary>
    Public WithEvents GroupBoxCARRIER As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxDynamicPowerPALevelDBM As System.Windows.Forms.CheckBox
    Public WithEvents TextBoxDynamicPowerPALevel As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxCarrierSynAttnPALevelDBM As System.Windows.Forms.CheckBox
    Public WithEvents TextBoxCarrierSynAttnPALevel As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonCARRIERDynamicPowerAFCDeactivated As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonCARRIERDynamicPowerAFCActivated As System.Windows.Forms.RadioButton
    Public WithEvents TextBoxCARRIERDynamicPowerStepPower As System.Windows.Forms.TextBox
    Public WithEvents LabelCARRIERDynamicPowerStepPower As System.Windows.Forms.Label
    Public WithEvents TextBoxCARRIERDynamicPowerNmbrBursts As System.Windows.Forms.TextBox
    Public WithEvents LabelCARRIERDynamiPowerNmbrBursts As System.Windows.Forms.Label
    Public WithEvents LabelCARRIERDynamicPowerPALevel As System.Windows.Forms.Label
    Friend WithEvents CheckBoxCARRIERDynamicPower As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxCARRIER_SYN_ATTN As System.Windows.Forms.CheckBox
    Public WithEvents Line4 As System.Windows.Forms.Label
    Public WithEvents TextBoxCARRIER_SYN_ATTNChannel As System.Windows.Forms.TextBox
    Public WithEvents LabelCARRIER_SYN_ATTNChannel As System.Windows.Forms.Label
    Public WithEvents LabelCARRIER_SYN_ATTNPALevel As System.Windows.Forms.Label
    Public WithEvents TextBoxCARRIERDataSequence As System.Windows.Forms.TextBox
    Public WithEvents ComboBoxCARRIER As System.Windows.Forms.ComboBox
    Public WithEvents ButtonCARRIEROff As System.Windows.Forms.Button
    Public WithEvents ButtonCarrierOn As System.Windows.Forms.Button
    Public WithEvents LabelCARRIERDataSequence As System.Windows.Forms.Label
    Public WithEvents GroupBoxAD_CONV As System.Windows.Forms.GroupBox

    Friend WithEvents NumericUpDownTLPBPALevel As System.Windows.Forms.NumericUpDown

    ''' <summary>
    ''' Holds the form's non-visual components and stays Nothing when none are added, which is why
    ''' Dispose checks it first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Private Stop_RQBER_Polling As Boolean

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' When Disposing is False the call comes from the finalizer, so managed objects such as
        ' the container are left untouched.
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs in both cases so the base form always releases its own resources.
        MyBase.Dispose(Disposing)
    End Sub

End Class
