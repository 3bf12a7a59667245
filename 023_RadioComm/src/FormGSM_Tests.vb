' Declares the controls of a Windows Forms dialog for GPRS and EGPRS radio tests, plus a Short
' field named DSRCheck. Construction runs the base Form constructor and then the designer
' initialization, so the control fields are filled before the form is used. Dispose releases the
' designer's component container before passing control to the base form's cleanup.
Option Strict Off
Option Explicit On
Partial Friend Class FormGSM_Tests
#Region "Windows Form Designer generated code " 
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The base constructor must run before InitializeComponent, because the controls are created
    ''' on an already constructed Form.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Only an explicit Dispose call (Disposing is True) releases the component container; from
        ' the finalizer, managed objects may already be collected, so they are left alone.
        If Disposing Then
            ' components stays Nothing when the form has no non-visual components, and the check
            ' prevents a NullReferenceException.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base call runs in both cases, so the form's window handle and child controls are
        ' released either way.
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, and assigning a new control to a
    ''' field moves those handlers to it.
    ''' </summary>
    Public WithEvents txtGPRSChannel As System.Windows.Forms.TextBox
    Public WithEvents ComboGPRSCodingScheme As System.Windows.Forms.ComboBox
    Public WithEvents txtGPRSDownlink As System.Windows.Forms.TextBox
    Public WithEvents txtGPRSUplink As System.Windows.Forms.TextBox
    Public WithEvents ComboGPRSChanMeas As System.Windows.Forms.ComboBox
    Public WithEvents cmdGPRSExecute As System.Windows.Forms.Button
    Public WithEvents optGPRS As System.Windows.Forms.RadioButton
    Public WithEvents optEGPRS As System.Windows.Forms.RadioButton
    Public WithEvents frmEdge As System.Windows.Forms.GroupBox
    Public WithEvents optGPRSUplnkAcc As System.Windows.Forms.RadioButton
    Public WithEvents optGPRSNone As System.Windows.Forms.RadioButton
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents txtGPRSAccessType As System.Windows.Forms.TextBox
    Public WithEvents txtGPRSUplinkType As System.Windows.Forms.TextBox
    Public WithEvents lblGPRSChannel As System.Windows.Forms.Label
    Public WithEvents lblGPRSTSC As System.Windows.Forms.Label
    Public WithEvents lblGPRSTiming As System.Windows.Forms.Label
    Public WithEvents lblGPRSDownlink As System.Windows.Forms.Label
    Public WithEvents lblGPRSUplink As System.Windows.Forms.Label
    Public WithEvents lblGPRSAlpha As System.Windows.Forms.Label
    Public WithEvents lblGPRSTavg As System.Windows.Forms.Label
    Public WithEvents lblGPRSTN0 As System.Windows.Forms.Label
    Public WithEvents lblGPRSTN1 As System.Windows.Forms.Label
    Public WithEvents lblGPRSTN2 As System.Windows.Forms.Label
    Public WithEvents lblGPRSTN3 As System.Windows.Forms.Label
    Public WithEvents lblGPRSTN4 As System.Windows.Forms.Label
    Public WithEvents lblGPRSTN5 As System.Windows.Forms.Label
    Public WithEvents lblGPRSTN6 As System.Windows.Forms.Label
    Public WithEvents lblGPRSTN7 As System.Windows.Forms.Label
    Public WithEvents lblGPRSAccType As System.Windows.Forms.Label
    Public WithEvents lblGPRSUl As System.Windows.Forms.Label
    Public WithEvents frmGPRSLPB As System.Windows.Forms.GroupBox
    Public WithEvents cmdDSRStart As System.Windows.Forms.Button
    ''' <summary>
    ''' These NumericUpDown fields are Friend rather than Public, so only code in the same assembly
    ''' can reach them.
    ''' </summary>
    Friend WithEvents UpDownGPRSTiming As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownGPRSTSC As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownGPRSTavg As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownGPRSAlpha As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownGPRSTN7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownGPRSTN6 As System.Windows.Forms.NumericUpDown
#End Region 
    ''' <summary>
    ''' Declared outside the designer region, so regenerating the designer code does not touch it.
    ''' </summary>
    Public DSRCheck As Short
End Class
